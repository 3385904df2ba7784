' Stand-in for the support SDK's department object (TCAdmin.Support.SDK.Objects.SupportCategory),
' kept in the object store: its name and the sub administrators who handle its tickets.
Namespace TCAdmin.Support.SDK.Objects
    Public Class SupportCategory
        Inherits TCAdmin.SDK.Objects.ObjectBase

        Public ReadOnly Property SupportCategoryId As Integer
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

        ''' <summary>The user ids of the sub administrators who see the department's tickets.</summary>
        Public Property SubAdminAccess As Integer()
            Get
                Return If(GetValue("SubAdminAccess"), String.Empty).Split(New Char() {";"c}, StringSplitOptions.RemoveEmptyEntries).Select(Function(s) CInt(s)).ToArray()
            End Get
            Set(value As Integer())
                SetValue("SubAdminAccess", String.Join(";", value))
            End Set
        End Property

        ''' <summary>A grid of departments shows the name.</summary>
        Public Overrides Function GetGridColumns() As List(Of TCAdmin.SDK.Objects.GridColumnInfo)
            Dim columns As List(Of TCAdmin.SDK.Objects.GridColumnInfo) = MyBase.GetGridColumns()
            columns.ForEach(Sub(c) c.Shown = c.Name = "Name")
            Return columns
        End Function
    End Class
End Namespace
