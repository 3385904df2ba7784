Imports TCAdmin.GameHosting.SDK.Objects

Namespace Web.GameHosting
    ''' <summary>
    ''' Code-behind of the update form (~/Interface/GameHosting/UserControls/GameUpdateDetails.ascx) on
    ''' the create and edit update pages: an update of the game of ?gameid= (?updateid= to edit one),
    ''' its files for Windows and Linux, where they go, and who may install it.
    ''' </summary>
    Public Class GameUpdateDetails
        Inherits GameItemDetails(Of GameUpdate)

        Protected WithEvents RadAjaxManager1 As Telerik.Web.UI.RadAjaxManagerProxy
        Protected WithEvents TabUpdateInfo As Telerik.Web.UI.RadTab
        Protected WithEvents RadTabStripUpdateDetails As Telerik.Web.UI.RadTabStrip
        Protected WithEvents LabelUpdateName As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxUpdateName As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents RequiredFieldValidatorUpdateName As TCAdmin.SDK.Web.UI.RequiredFieldValidator
        Protected WithEvents LabelUpdateGroup As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxUpdateGroup As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents LabelComments As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxComments As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents LabelWinFile As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxWinFile As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents LabelLinFile As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxLinFile As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents LabelExtractPath As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxExtractPath As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents CheckBoxInstalledByDefault As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents CheckBoxReinstallable As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents CheckBoxUserAccess As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents CheckBoxResellerAccess As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents CheckBoxSubAdminAccess As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents LabelViewOrder As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents NumericTextBoxViewOrder As TCAdmin.SDK.Web.UI.NumericTextBox
        Protected WithEvents PanelInfoContainer As TCAdmin.SDK.Web.UI.Panel
        Protected WithEvents PageViewUpdateInformation As Telerik.Web.UI.RadPageView
        Protected WithEvents RadMultiPageUpdateDetails As Telerik.Web.UI.RadMultiPage

        Protected Overrides ReadOnly Property ItemIdParameter As String = "updateid"
        Protected Overrides ReadOnly Property ListPage As String = "~/Interface/GameHosting/GameUpdates.aspx"
        Protected Overrides ReadOnly Property ValidationGroup As String = "Update"

        Protected Overrides Sub ShowItem(item As GameUpdate)
            Me.TextBoxUpdateName.Text = item.Name
            Me.TextBoxUpdateGroup.Text = item.UpdateGroup
            Me.TextBoxComments.Text = item.Comments
            Me.TextBoxWinFile.Text = item.WindowsFile
            Me.TextBoxLinFile.Text = item.LinuxFile
            Me.TextBoxExtractPath.Text = item.ExtractPath
            Me.CheckBoxInstalledByDefault.Checked = item.InstalledByDefault
            Me.CheckBoxReinstallable.Checked = item.Reinstallable
            Me.CheckBoxUserAccess.Checked = item.UserAccess
            Me.CheckBoxResellerAccess.Checked = item.ResellerAccess
            Me.CheckBoxSubAdminAccess.Checked = item.SubAdminAccess
            Me.NumericTextBoxViewOrder.Value = item.ViewOrder
        End Sub

        Protected Overrides Sub TakeItem(item As GameUpdate)
            item.Name = Me.TextBoxUpdateName.Text.Trim()
            item.UpdateGroup = Me.TextBoxUpdateGroup.Text
            item.Comments = Me.TextBoxComments.Text
            item.WindowsFile = Me.TextBoxWinFile.Text
            item.LinuxFile = Me.TextBoxLinFile.Text
            item.ExtractPath = Me.TextBoxExtractPath.Text
            item.InstalledByDefault = Me.CheckBoxInstalledByDefault.Checked
            item.Reinstallable = Me.CheckBoxReinstallable.Checked
            item.UserAccess = Me.CheckBoxUserAccess.Checked
            item.ResellerAccess = Me.CheckBoxResellerAccess.Checked
            item.SubAdminAccess = Me.CheckBoxSubAdminAccess.Checked
            item.ViewOrder = WholeNumber(Me.NumericTextBoxViewOrder)
        End Sub
    End Class
End Namespace
