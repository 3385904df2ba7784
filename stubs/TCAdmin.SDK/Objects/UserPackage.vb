' Stand-in for the SDK's user package (TCAdmin.SDK.Objects.UserPackage) and its status
' (TCAdmin.SDK.Resources.Objects.PackageStatus): a reseller package given to a user, kept in the
' object store, with its status, its id and status in the billing software, and the settings of the
' modules' tabs of its form.
Namespace TCAdmin.SDK.Objects
    Public Class UserPackage
        Inherits ObjectBase

        Public ReadOnly Property UserPackageId As Integer
            Get
                Return Me.Id
            End Get
        End Property

        Public Property UserId As Integer
            Get
                Return CInt(If(GetValue("UserId"), "0"))
            End Get
            Set(value As Integer)
                SetValue("UserId", value)
            End Set
        End Property

        Public Property PackageId As Integer
            Get
                Return CInt(If(GetValue("PackageId"), "0"))
            End Get
            Set(value As Integer)
                SetValue("PackageId", value)
            End Set
        End Property

        ''' <summary>The name of the reseller package (empty when it is gone).</summary>
        Public ReadOnly Property PackageName As String
            Get
                Dim package As Package = GetById(Of Package)(Me.PackageId)
                Return If(package Is Nothing, String.Empty, package.Name)
            End Get
        End Property

        Public Property Status As Resources.Objects.PackageStatus
            Get
                Return CType([Enum].Parse(GetType(Resources.Objects.PackageStatus), If(GetValue("Status"), "Active")), Resources.Objects.PackageStatus)
            End Get
            Set(value As Resources.Objects.PackageStatus)
                SetValue("Status", value.ToString())
            End Set
        End Property

        Public Property BillingId As String
            Get
                Return GetValue("BillingId")
            End Get
            Set(value As String)
                SetValue("BillingId", value)
            End Set
        End Property

        Public Property BillingStatus As Resources.Objects.BillingStatus
            Get
                Return CType([Enum].Parse(GetType(Resources.Objects.BillingStatus), If(GetValue("BillingStatus"), "Active")), Resources.Objects.BillingStatus)
            End Get
            Set(value As Resources.Objects.BillingStatus)
                SetValue("BillingStatus", value.ToString())
            End Set
        End Property

        ''' <summary>A setting that a module's tab of the user package form keeps with it, by name (Nothing: not set).</summary>
        Public Property Setting(name As String) As String
            Get
                Return GetValue(name)
            End Get
            Set(value As String)
                SetValue(name, value)
            End Set
        End Property
    End Class
End Namespace

Namespace TCAdmin.SDK.Resources.Objects
    Public Enum PackageStatus
        Active
        Suspended
    End Enum
End Namespace
