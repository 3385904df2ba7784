' Stand-in for the SDK's description of a grid column of a stored class
' (TCAdmin.SDK.Objects.GridColumnInfo; ObjectBase.GetGridColumns gives them).
Namespace TCAdmin.SDK.Objects
    Public Class GridColumnInfo
        Public Sub New(name As String, headerText As String, shown As Boolean, Optional controlPath As String = Nothing)
            Me.Name = name
            Me.HeaderText = headerText
            Me.Shown = shown
            Me.ControlPath = controlPath
        End Sub

        ''' <summary>The property shown and sorted by; for a column control, a name of its own.</summary>
        Public Property Name As String
        Public Property HeaderText As String
        ''' <summary>Shown until the user chooses the columns.</summary>
        Public Property Shown As Boolean
        ''' <summary>The column control (~/....ascx) loaded in the column's cell of each row; none: the value as text.</summary>
        Public Property ControlPath As String
    End Class
End Namespace
