' Stand-in for the SDK's message box control (TCAdmin.SDK.Web.UI.Message): shows one error or
' information text in a div, as HTML as the code writes it (<br/> between lines), and nothing while
' it has none. A message tells of the request it is set in only: it is not kept for the next postback.
Imports System.Web.UI

Namespace TCAdmin.SDK.Web.UI
    Public Class Message
        Inherits System.Web.UI.WebControls.Panel

        Public Property Text As String
        Public Property IsError As Boolean

        ''' <summary>Shown as a tool tip by the browser-side library; the stand-in shows the text in its div.</summary>
        Public Property UseToolTip As Boolean
        Public Property ToolTipRelativeTo As Telerik.Web.UI.ToolTipRelativeDisplay

        Public Sub ShowError(text As String)
            Me.Text = text
            Me.IsError = True
        End Sub

        Public Sub ShowInformation(text As String)
            Me.Text = text
            Me.IsError = False
        End Sub

        Protected Overrides Sub Render(writer As HtmlTextWriter)
            If String.IsNullOrEmpty(Me.Text) Then Return
            Me.CssClass = If(Me.IsError, "Message ErrorMessage", "Message InformationMessage")
            Me.RenderBeginTag(writer)
            writer.Write(Me.Text)
            Me.RenderEndTag(writer)
        End Sub
    End Class
End Namespace
