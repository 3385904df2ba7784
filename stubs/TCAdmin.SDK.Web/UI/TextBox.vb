' Stand-in for the SDK's text box (TCAdmin.SDK.Web.UI.TextBox): with DefaultFocus, the browser
' puts the cursor in it when the page opens.
Namespace TCAdmin.SDK.Web.UI
    Public Class TextBox
        Inherits System.Web.UI.WebControls.TextBox

        Public Property DefaultFocus As Boolean

        Protected Overrides Sub AddAttributesToRender(writer As System.Web.UI.HtmlTextWriter)
            If Me.DefaultFocus Then writer.AddAttribute("autofocus", "autofocus")
            MyBase.AddAttributesToRender(writer)
        End Sub

        ''' <summary>
        ''' A text area holds its text as it is: Mono's text box puts the writer's indent (tabs) before
        ''' it, which the browser keeps as part of the text and posts back.
        ''' </summary>
        Protected Overrides Sub Render(writer As System.Web.UI.HtmlTextWriter)
            If Me.TextMode <> System.Web.UI.WebControls.TextBoxMode.MultiLine Then
                MyBase.Render(writer)
                Return
            End If
            Me.RenderBeginTag(writer)
            ' The browser drops the one line break after the tag, so a text that starts with one keeps it.
            writer.Write(vbCrLf)
            System.Web.HttpUtility.HtmlEncode(Me.Text, writer)
            Me.RenderEndTag(writer)
        End Sub
    End Class
End Namespace
