Imports TCAdmin.GameHosting.SDK.Objects

Namespace Web.GameHosting
    ''' <summary>
    ''' Code-behind of the key form (~/Interface/GameHosting/UserControls/GameKeyDetails.ascx) on the
    ''' create and edit key pages: a key of the game of ?gameid= (?gamekey= to edit one), the server it
    ''' is used on (none: any), and whether it is hidden, reusable and assigned.
    ''' </summary>
    Public Class GameKeyDetails
        Inherits GameItemDetails(Of GameKey)

        Protected WithEvents RadAjaxManager1 As Telerik.Web.UI.RadAjaxManagerProxy
        Protected WithEvents TabKeyInfo As Telerik.Web.UI.RadTab
        Protected WithEvents RadTabStripKeyDetails As Telerik.Web.UI.RadTabStrip
        Protected WithEvents LabelKey As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxKey As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents RequiredFieldValidatorKey As TCAdmin.SDK.Web.UI.RequiredFieldValidator
        Protected WithEvents LabelServer As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents Servers1 As Global.Web.Base.ServerSelection
        Protected WithEvents CheckBoxHide As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents CheckBoxReusable As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents CheckBoxAssigned As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents PanelInfoContainer As TCAdmin.SDK.Web.UI.Panel
        Protected WithEvents PageViewKeyInformation As Telerik.Web.UI.RadPageView
        Protected WithEvents RadMultiPageKeyDetails As Telerik.Web.UI.RadMultiPage

        Protected Overrides ReadOnly Property ItemIdParameter As String = "gamekey"
        Protected Overrides ReadOnly Property ListPage As String = "~/Interface/GameHosting/GameKeys.aspx"
        Protected Overrides ReadOnly Property ValidationGroup As String = "Key"

        Protected Overrides Sub ShowItem(item As GameKey)
            Me.TextBoxKey.Text = item.Key
            Me.Servers1.SelectedValue = item.ServerId.ToString()
            Me.CheckBoxHide.Checked = item.Hide
            Me.CheckBoxReusable.Checked = item.Reusable
            Me.CheckBoxAssigned.Checked = item.Assigned
        End Sub

        Protected Overrides Sub TakeItem(item As GameKey)
            item.Key = Me.TextBoxKey.Text.Trim()
            item.ServerId = CInt(Val(Me.Servers1.SelectedValue))
            item.Hide = Me.CheckBoxHide.Checked
            item.Reusable = Me.CheckBoxReusable.Checked
            item.Assigned = Me.CheckBoxAssigned.Checked
        End Sub
    End Class
End Namespace
