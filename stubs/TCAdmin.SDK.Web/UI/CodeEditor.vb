' Stand-in for the SDK's code editor (TCAdmin.SDK.Web.UI.CodeEditor): a text box.
Namespace TCAdmin.SDK.Web.UI
    Public Class CodeEditor
        Inherits TextBox
    End Class
End Namespace
