Imports TCAdmin.SDK.Objects

Namespace Web.Base
    ''' <summary>
    ''' The columns a user chose (in the grid settings dialog) for the grids of one class, kept in the
    ''' object store; the grids of that class show those columns to that user.
    ''' </summary>
    Public Class GridColumnSettings
        Inherits ObjectBase

        Public Property UserId As Integer
            Get
                Return CInt(If(GetValue("UserId"), "0"))
            End Get
            Set(value As Integer)
                SetValue("UserId", value)
            End Set
        End Property

        Public Property ClassName As String
            Get
                Return GetValue("ClassName")
            End Get
            Set(value As String)
                SetValue("ClassName", value)
            End Set
        End Property

        ''' <summary>The names of the columns chosen (GridColumnInfo.Name), in the grid's order.</summary>
        Public Property Columns As String()
            Get
                Return If(GetValue("Columns"), String.Empty).Split(New Char() {","c}, StringSplitOptions.RemoveEmptyEntries)
            End Get
            Set(value As String())
                SetValue("Columns", String.Join(",", value))
            End Set
        End Property

        ''' <summary>The columns the user chose for the class, or Nothing when the user has not chosen.</summary>
        Public Shared Function GetColumns(userId As Integer, className As String) As String()
            Dim settings As GridColumnSettings = Find(userId, className)
            Return If(settings Is Nothing, Nothing, settings.Columns)
        End Function

        Public Shared Sub SetColumns(userId As Integer, className As String, columns As String())
            Dim settings As GridColumnSettings = If(Find(userId, className), New GridColumnSettings With {.UserId = userId, .ClassName = className})
            settings.Columns = columns
            settings.Save()
        End Sub

        Private Shared Function Find(userId As Integer, className As String) As GridColumnSettings
            Return GetList(Of GridColumnSettings)().Find(Function(s) s.UserId = userId AndAlso String.Equals(s.ClassName, className, StringComparison.OrdinalIgnoreCase))
        End Function
    End Class
End Namespace
