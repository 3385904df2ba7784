' Stand-in for the SDK's module component object (TCAdmin.SDK.Objects.ModuleComponent): a module of
' the panel as a component of one server, kept in the object store, and whether the server's monitor
' has it installed (as it last said).
Namespace TCAdmin.SDK.Objects
    Public Class ModuleComponent
        Inherits ObjectBase

        Public Property ServerId As Integer
            Get
                Return CInt(If(GetValue("ServerId"), "0"))
            End Get
            Set(value As Integer)
                SetValue("ServerId", value)
            End Set
        End Property

        Public Property ModuleId As String
            Get
                Return GetValue("ModuleId")
            End Get
            Set(value As String)
                SetValue("ModuleId", value)
            End Set
        End Property

        Public Property Name As String
            Get
                Return GetValue("Name")
            End Get
            Set(value As String)
                SetValue("Name", value)
            End Set
        End Property

        Public Property Installed As Boolean
            Get
                Return CBool(If(GetValue("Installed"), "False"))
            End Get
            Set(value As Boolean)
                SetValue("Installed", value)
            End Set
        End Property

        Public Overrides Function GetGridColumns() As List(Of GridColumnInfo)
            Dim columns As List(Of GridColumnInfo) = MyBase.GetGridColumns()
            Dim shown As String() = {"Name", "Installed"}
            columns.ForEach(Sub(c) c.Shown = shown.Contains(c.Name))
            Return columns
        End Function
    End Class
End Namespace
