Imports TCAdmin.SDK.Objects

Namespace Web.Base
    ''' <summary>
    ''' Code-behind of the change password control (~/Interface/Base/UserControls/ChangePassword.ascx):
    ''' the tool bar's Save changes the signed-in user's password when the current one is right and
    ''' the new one was entered the same twice and keeps the security settings' password rules.
    ''' </summary>
    Public Class ChangePassword1
        Inherits TCAdmin.SDK.Web.UI.UserControl

        Protected WithEvents PanelContainer As TCAdmin.SDK.Web.UI.Panel
        Protected WithEvents RadTabStripChangePasswordDetails As Telerik.Web.UI.RadTabStrip
        Protected WithEvents TabChangePasswordInfo As Telerik.Web.UI.RadTab
        Protected WithEvents TabTwoStep As Telerik.Web.UI.RadTab
        Protected WithEvents RadMultiPageChangePasswordDetails As Telerik.Web.UI.RadMultiPage
        Protected WithEvents PageViewChangePasswordInformation As Telerik.Web.UI.RadPageView
        Protected WithEvents TabToolBar1 As Global.Web.Base.TabToolBar
        Protected WithEvents PanelChangePassword As TCAdmin.SDK.Web.UI.Panel
        Protected WithEvents LabelCurrentPassword As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxCurrentPassword As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents RequiredFieldValidatorCurrentPassword As TCAdmin.SDK.Web.UI.RequiredFieldValidator
        Protected WithEvents LabelNewPassword As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxNewPassword As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents RequiredFieldValidatorNewPassword As TCAdmin.SDK.Web.UI.RequiredFieldValidator
        Protected WithEvents LabelVerifyPassword As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxVerifyPassword As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents RequiredFieldValidatorVerifyPassword As TCAdmin.SDK.Web.UI.RequiredFieldValidator
        Protected WithEvents CompareValidatorVerifyPassword As TCAdmin.SDK.Web.UI.CompareValidator
        Protected WithEvents PageViewChangeTwoStepVerification As Telerik.Web.UI.RadPageView
        Protected WithEvents TabToolBar2 As Global.Web.Base.TabToolBar
        Protected WithEvents PanelTwoStep As TCAdmin.SDK.Web.UI.Panel
        Protected WithEvents CheckBoxEnableTwoStep As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents PlaceHolderAuthenticationKey As TCAdmin.SDK.Web.UI.PlaceHolder
        Protected WithEvents CheckBoxEnableTwoStepFtp As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents CheckBoxTwoStepFtpSkipIfKnown As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents LabelTwoStepFtpHelp As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents LabelKey As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents LabelKeyDisplay As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents ImageBarcode As TCAdmin.SDK.Web.UI.Image
        Protected WithEvents LabelVerificationKeyHelp As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents LabelVerifyToken As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxVerifyToken As TCAdmin.SDK.Web.UI.TextBox

        Protected Overrides Sub OnLoad(e As EventArgs)
            MyBase.OnLoad(e)
            Me.TabToolBar1.ButtonDelete.Visible = False
            ' Sign-in knows no two-step verification yet, so there is nothing to save on its tab.
            Me.TabToolBar2.ButtonSave.Visible = False
            Me.TabToolBar2.ButtonDelete.Visible = False
        End Sub

        Protected Overrides Sub OnPreRender(e As EventArgs)
            MyBase.OnPreRender(e)
            Me.PlaceHolderAuthenticationKey.Visible = Me.CheckBoxEnableTwoStep.Checked
        End Sub

        Private Sub TabToolBar1_ButtonClick(sender As Object, e As Telerik.Web.UI.RadToolBarEventArgs) Handles TabToolBar1.ButtonClick
            If e.Item.Value <> "save" Then Return
            Me.Page.Validate("ChangePassword")
            If Not Me.Page.IsValid Then Return
            Dim errorText As String = SessionInformation.ChangeUserPassword(TCAdmin.SDK.Web.Session.GetCurrentUser(), Me.TextBoxCurrentPassword.Text, Me.TextBoxNewPassword.Text, Me.TextBoxVerifyPassword.Text)
            If errorText Is Nothing Then
                Me.TabToolBar1.ShowInformation("Your password has been changed.")
            Else
                Me.TabToolBar1.ShowError(errorText)
            End If
        End Sub
    End Class
End Namespace
