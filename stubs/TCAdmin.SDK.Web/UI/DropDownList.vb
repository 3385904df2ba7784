' Stand-in for the SDK's drop-down list (TCAdmin.SDK.Web.UI.DropDownList): when EnumType and
' EnumAssembly name an enum and the list has no items, it lists the enum's members (text: the name,
' value: the number).
Namespace TCAdmin.SDK.Web.UI
    Public Class DropDownList
        Inherits System.Web.UI.WebControls.DropDownList

        Public Property EnumType As String
        Public Property EnumAssembly As String
        ''' <summary>Whether the list is to take the focus when the page loads (kept only).</summary>
        Public Property DefaultFocus As Boolean

        Protected Overrides Sub OnInit(e As EventArgs)
            MyBase.OnInit(e)
            If Me.Items.Count > 0 OrElse String.IsNullOrEmpty(Me.EnumType) OrElse String.IsNullOrEmpty(Me.EnumAssembly) Then Return
            Dim t As Type = Type.GetType(Me.EnumType & ", " & Me.EnumAssembly, False)
            If t Is Nothing OrElse Not t.IsEnum Then Return
            For Each value As Object In [Enum].GetValues(t)
                Me.Items.Add(New System.Web.UI.WebControls.ListItem([Enum].GetName(t, value), Convert.ToInt64(value).ToString()))
            Next
        End Sub
    End Class
End Namespace
