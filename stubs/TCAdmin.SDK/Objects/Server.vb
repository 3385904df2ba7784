' Stand-in for the SDK's server object (TCAdmin.SDK.Objects.Server): a machine the panel manages,
' kept in the object store, by name. Its monitoring data comes from the machine's own service, which
' can't be had here.
Namespace TCAdmin.SDK.Objects
    Public Class Server
        Inherits ObjectBase

        Public ReadOnly Property ServerId As Integer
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
    End Class
End Namespace
