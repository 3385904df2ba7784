' Stand-in for the SDK's master page base class (TCAdmin.SDK.Web.UI.MasterPage). The compiled
' masters' string resource is not in the files: reading it gives nothing, and a literal drawn from
' it is empty. A master's info label (PanelInfo) shows the signed-in user's name; the main master
' shows the session information panel, the page icons (PageIcons1, in its PageIcons div), and a
' link to the pop-up of each unread notification.
Imports System.Web.UI

Namespace TCAdmin.SDK.Web.UI
    Public Class MasterPage
        Inherits System.Web.UI.MasterPage

        Public Const SessionInformationPath As String = "~/Interface/Base/UserControls/SessionInformation.ascx"
        Public Const PageIconsPath As String = "~/Interface/Base/UserControls/PageIcons.ascx"

        ''' <summary>The main master (the one with the notifications area) shows the session information panel at the end of its form, and the page icons in its PageIcons div.</summary>
        Protected Overrides Sub OnInit(e As EventArgs)
            MyBase.OnInit(e)
            Dim form As Control = Me.FindControl("aspnetForm")
            If form IsNot Nothing AndAlso Me.FindControl("Notifications") IsNot Nothing Then form.Controls.Add(Me.LoadControl(SessionInformationPath))
            Dim iconsDiv As Control = Me.FindControl("PageIcons")
            If iconsDiv IsNot Nothing Then
                Dim pageIcons As Control = Me.LoadControl(PageIconsPath)
                pageIcons.ID = "PageIcons1"
                iconsDiv.Controls.Add(pageIcons)
            End If
        End Sub

        Protected Overrides Sub OnPreRender(e As EventArgs)
            MyBase.OnPreRender(e)
            Dim info As System.Web.UI.WebControls.Label = TryCast(Me.FindControl("PanelInfo"), System.Web.UI.WebControls.Label)
            Dim user As Object = TCAdmin.SDK.Web.Session.GetCurrentUser()
            If info IsNot Nothing AndAlso user IsNot Nothing Then info.Text = user.UserName
            ' The custom theme's footer HTML (the main master draws it in place of the default footer).
            Dim footer As System.Web.UI.HtmlControls.HtmlGenericControl = TryCast(Me.FindControl("DivCustomHtmlFooter"), System.Web.UI.HtmlControls.HtmlGenericControl)
            If footer IsNot Nothing Then footer.InnerHtml = TCAdmin.SDK.Web.Theme.GetCustomHtmlFooter()
            Dim icons As Control = Me.FindControl("DivNotificationIcons")
            If icons Is Nothing OrElse user Is Nothing Then Return
            For Each message As TCAdmin.SDK.Objects.UserMessage In TCAdmin.SDK.Objects.ObjectBase.GetList(Of TCAdmin.SDK.Objects.UserMessage)().FindAll(Function(m) m.UserId = user.UserId AndAlso Not m.IsRead)
                icons.Controls.Add(New LiteralControl(String.Format("<a class=""NotificationIcon"" target=""_blank"" href=""{0}"" title=""{1}"">[ ! ]</a>", Me.ResolveUrl("~/Interface/Base/ViewNotificationPopUp.aspx?msgid=" & message.Id), System.Web.HttpUtility.HtmlAttributeEncode(message.Subject))))
            Next
        End Sub

        Public Shadows Function ReadStringResource() As Object
            Return Nothing
        End Function

        Protected Shadows Sub SetStringResourcePointer(stringResourcePointer As Object, maxResourceOffset As Integer)
        End Sub

        Protected Shadows Function CreateResourceBasedLiteralControl(offset As Integer, size As Integer, fAsciiOnly As Boolean) As LiteralControl
            Return New LiteralControl(String.Empty)
        End Function

        Protected Shadows Sub WriteUTF8ResourceString(output As HtmlTextWriter, offset As Integer, size As Integer, fAsciiOnly As Boolean)
        End Sub
    End Class
End Namespace
