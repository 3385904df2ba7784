' Stand-in for the SDK's reseller package (TCAdmin.SDK.Objects.Package): a package that is given to
' users as their user packages (UserPackage), kept in the object store: its name, its mail template,
' whether it is enabled (only an enabled package is given out), and the settings of the modules' tabs
' of its form.
Namespace TCAdmin.SDK.Objects
    Public Class Package
        Inherits ObjectBase

        Public ReadOnly Property PackageId As Integer
            Get
                Return Me.Id
            End Get
        End Property

        Public Property Name As String
            Get
                Return GetValue("Name")
            End Get
            Set(value As String)
                SetValue("Name", value)
            End Set
        End Property

        Public Property Enabled As Boolean
            Get
                Return CBool(If(GetValue("Enabled"), "True"))
            End Get
            Set(value As Boolean)
                SetValue("Enabled", value)
            End Set
        End Property

        ''' <summary>The id of its mail template (CustomMailTemplate; 0: none).</summary>
        Public Property MailTemplateId As Integer
            Get
                Return CInt(If(GetValue("MailTemplateId"), "0"))
            End Get
            Set(value As Integer)
                SetValue("MailTemplateId", value)
            End Set
        End Property

        ''' <summary>A setting that a module's tab of the package form keeps with it, by name (Nothing: not set).</summary>
        Public Property Setting(name As String) As String
            Get
                Return GetValue(name)
            End Get
            Set(value As String)
                SetValue(name, value)
            End Set
        End Property

        ''' <summary>The packages that may be given to users (the enabled ones), by name.</summary>
        Public Shared Function GetEnabledPackages() As List(Of Package)
            Dim packages As List(Of Package) = GetList(Of Package)().FindAll(Function(p) p.Enabled)
            packages.Sort(Function(a, b) String.Compare(a.Name, b.Name, StringComparison.CurrentCultureIgnoreCase))
            Return packages
        End Function
    End Class
End Namespace
