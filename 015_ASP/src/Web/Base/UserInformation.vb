Imports System.Web.UI.HtmlControls
Imports TCAdmin.SDK.Objects

Namespace Web.Base
    ''' <summary>
    ''' Code-behind of the user information (~/Interface/Base/UserControls/UserInformation.ascx) of the
    ''' selected user: its parent, e-mail, status and notes; the summary of its sub users (UserSummary) when
    ''' it has some, and the actions on it (UserActions) unless it is the signed-in user.
    ''' </summary>
    Public Class UserInformation
        Inherits TCAdmin.SDK.Web.UI.UserControl

        Protected WithEvents RadAjaxManager1 As Telerik.Web.UI.RadAjaxManagerProxy
        Protected WithEvents TabUserInfo As Telerik.Web.UI.RadTab
        Protected WithEvents TabUserSummary As Telerik.Web.UI.RadTab
        Protected WithEvents TabUserActions As Telerik.Web.UI.RadTab
        Protected WithEvents RadTabStripUserHome As Telerik.Web.UI.RadTabStrip
        Protected WithEvents LabelOwnerId As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents LabelOwnerIdDisplay As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents HyperLinkOwnerIdDisplay As TCAdmin.SDK.Web.UI.HyperLink
        Protected WithEvents LabelUserEmail As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents HyperLinkUserEmailDisplay As TCAdmin.SDK.Web.UI.HyperLink
        Protected WithEvents LabelLastLogin As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents LabelLastLoginDisplay As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents LabelUserStatus As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents LabelUserStatusDisplay As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents LabelNotes As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxLabelNotes As TCAdmin.SDK.Web.UI.TextBoxLabel
        Protected WithEvents TRNotes As HtmlTableRow
        Protected WithEvents Message1 As TCAdmin.SDK.Web.UI.Message
        Protected WithEvents PageViewUserInfo As Telerik.Web.UI.RadPageView
        Protected WithEvents PlaceHolderSummary As TCAdmin.SDK.Web.UI.PlaceHolder
        Protected WithEvents PageViewUserSummary As Telerik.Web.UI.RadPageView
        Protected WithEvents PlaceHolderActions As TCAdmin.SDK.Web.UI.PlaceHolder
        Protected WithEvents PanelActions As TCAdmin.SDK.Web.UI.Panel
        Protected WithEvents PageViewUserActions As Telerik.Web.UI.RadPageView
        Protected WithEvents RadMultiPageUserHome As Telerik.Web.UI.RadMultiPage
        Protected WithEvents PanelContainer As TCAdmin.SDK.Web.UI.Panel

        Private _userId As Integer

        Protected Overrides Sub OnInit(e As EventArgs)
            MyBase.OnInit(e)
            Me.PlaceHolderSummary.Controls.Add(Me.LoadControl("~/Interface/Base/UserControls/UserSummary.ascx"))
            Me.PlaceHolderActions.Controls.Add(Me.LoadControl("~/Interface/Base/UserControls/UserActions.ascx"))
        End Sub

        Protected Overrides Sub OnLoad(e As EventArgs)
            MyBase.OnLoad(e)
            Dim user As User = UserSelection.GetSelectedUser()
            If user Is Nothing Then
                Me.PanelContainer.Visible = False
                Return
            End If
            Me.TabUserInfo.Text = Me.TabUserInfo.Text.Replace("$[SelectedUser.UserName]", user.UserName)
            Dim owner As User = ObjectBase.GetById(Of User)(user.OwnerId)
            Me.LabelOwnerId.Visible = owner IsNot Nothing
            If owner IsNot Nothing Then
                Dim canOpenOwner As Boolean = UserSelection.CanManage(TCAdmin.SDK.Web.Session.GetCurrentUser(), owner)
                Me.HyperLinkOwnerIdDisplay.Visible = canOpenOwner
                Me.HyperLinkOwnerIdDisplay.Text = owner.UserName
                Me.HyperLinkOwnerIdDisplay.NavigateUrl = "~/Interface/Base/UserHome.aspx?userid=" & owner.Id
                Me.LabelOwnerIdDisplay.Visible = Not canOpenOwner
                Me.LabelOwnerIdDisplay.Text = owner.UserName
            End If
            Me.HyperLinkUserEmailDisplay.Text = user.Email
            Me.HyperLinkUserEmailDisplay.NavigateUrl = If(String.IsNullOrEmpty(user.Email), Nothing, "mailto:" & user.Email)
            Me.TextBoxLabelNotes.Text = user.Notes
            Me.TRNotes.Visible = Not String.IsNullOrEmpty(user.Notes)
            Me.TabUserSummary.Visible = user.GetChildren().Count > 0
            Me.PageViewUserSummary.Visible = Me.TabUserSummary.Visible
            Me.TabUserActions.Visible = user.Id <> TCAdmin.SDK.Web.Session.GetCurrentUser().Id
            Me.PageViewUserActions.Visible = Me.TabUserActions.Visible
            _userId = user.Id
        End Sub

        ''' <summary>The status as it is after the actions of this request.</summary>
        Protected Overrides Sub OnPreRender(e As EventArgs)
            MyBase.OnPreRender(e)
            Dim user As User = ObjectBase.GetById(Of User)(_userId)
            If user IsNot Nothing Then Me.LabelUserStatusDisplay.Text = CInt(user.Status).ToString()
        End Sub
    End Class
End Namespace
