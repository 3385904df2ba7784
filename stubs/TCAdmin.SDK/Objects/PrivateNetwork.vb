' Stand-in for the SDK's private network object (TCAdmin.SDK.Objects.PrivateNetwork): a named
' network that servers share, kept in the object store.
Namespace TCAdmin.SDK.Objects
    Public Class PrivateNetwork
        Inherits ObjectBase

        Public ReadOnly Property PrivateNetworkId As Integer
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

        Public Overrides Function GetGridColumns() As List(Of GridColumnInfo)
            Dim columns As List(Of GridColumnInfo) = MyBase.GetGridColumns()
            columns.ForEach(Sub(c) c.Shown = c.Name = "Name")
            Return columns
        End Function
    End Class
End Namespace
