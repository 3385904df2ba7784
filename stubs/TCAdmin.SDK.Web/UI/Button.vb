' Stand-in for the SDK's button (TCAdmin.SDK.Web.UI.Button): a button that, with DefaultButton
' set, is the one its form presses when Enter is hit in a field; with a ConfirmMessage, the browser
' asks before it posts.
Namespace TCAdmin.SDK.Web.UI
    Public Class Button
        Inherits System.Web.UI.WebControls.Button

        Public Property DefaultButton As Boolean
        ''' <summary>Whether the button is offered in the demonstration mode; unused here.</summary>
        Public Property AvailableInDemoMode As Boolean = True
        Public Property ConfirmMessage As String

        Protected Overrides Sub OnPreRender(e As EventArgs)
            MyBase.OnPreRender(e)
            If Not String.IsNullOrEmpty(Me.ConfirmMessage) Then Me.OnClientClick = "if(!confirm(" & System.Web.HttpUtility.JavaScriptStringEncode(Me.ConfirmMessage, True) & "))return false;"
            Dim form As System.Web.UI.HtmlControls.HtmlForm = If(Me.Page Is Nothing, Nothing, Me.Page.Form)
            If Not Me.DefaultButton OrElse Not Me.Visible OrElse form Is Nothing Then Return
            ' The form finds its default button from its own naming container, so the path is
            ' given from there.
            Dim id As String = Me.UniqueID
            Dim container As System.Web.UI.Control = form.NamingContainer
            If container IsNot Nothing AndAlso Not TypeOf container Is System.Web.UI.Page AndAlso id.StartsWith(container.UniqueID & Me.IdSeparator) Then
                id = id.Substring(container.UniqueID.Length + 1)
            End If
            form.DefaultButton = id
        End Sub
    End Class
End Namespace
