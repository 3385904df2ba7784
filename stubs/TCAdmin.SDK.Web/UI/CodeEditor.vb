' Stand-in for the SDK's code editor (TCAdmin.SDK.Web.UI.CodeEditor): a text area that keeps its lines.
Namespace TCAdmin.SDK.Web.UI
    Public Class CodeEditor
        Inherits TextBox

        Public Sub New()
            Me.TextMode = System.Web.UI.WebControls.TextBoxMode.MultiLine
            Me.Wrap = False
        End Sub
    End Class
End Namespace
