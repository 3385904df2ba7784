Imports TCAdmin.GameHosting.SDK.Objects

Namespace Web.GameHosting
    ''' <summary>
    ''' Code-behind of the link form (~/Interface/GameHosting/UserControls/GameLinkDetails.ascx) on the
    ''' create and edit link pages: a link of the game of ?gameid= (?linkid= to edit one) that its game
    ''' servers show, its address (which may hold the variables listed beside it), icon, and how it
    ''' opens.
    ''' </summary>
    Public Class GameLinkDetails
        Inherits GameItemDetails(Of GameLink)

        Protected WithEvents LabelName As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxName As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents RequiredFieldValidatorTextBox As TCAdmin.SDK.Web.UI.RequiredFieldValidator
        Protected WithEvents LabelDescription As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxDescription As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents RequiredFieldValidatorDescription As TCAdmin.SDK.Web.UI.RequiredFieldValidator
        Protected WithEvents LabelTemplateVariables As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents Variables1 As Global.Web.Base.Variables
        Protected WithEvents HyperLinkInsertTemplate As TCAdmin.SDK.Web.UI.HyperLink
        Protected WithEvents LabelUrl As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxUrl As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents LabelImageUrl As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxImageUrl As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents RegularExpressionValidatorIconUrl As TCAdmin.SDK.Web.UI.RegularExpressionValidator
        Protected WithEvents CheckBoxNewWindow As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents CheckBoxIframe As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents PanelGeneralContainer As TCAdmin.SDK.Web.UI.Panel

        Protected Overrides ReadOnly Property ItemIdParameter As String = "linkid"
        Protected Overrides ReadOnly Property ListPage As String = "~/Interface/GameHosting/GameLinks.aspx"
        Protected Overrides ReadOnly Property ValidationGroup As String = "Link"

        Protected Overrides Sub ShowItem(item As GameLink)
            Me.TextBoxName.Text = item.Name
            Me.TextBoxDescription.Text = item.Description
            Me.TextBoxUrl.Text = item.Url
            Me.TextBoxImageUrl.Text = item.ImageUrl
            Me.CheckBoxNewWindow.Checked = item.NewWindow
            Me.CheckBoxIframe.Checked = item.Iframe
        End Sub

        Protected Overrides Sub TakeItem(item As GameLink)
            item.Name = Me.TextBoxName.Text.Trim()
            item.Description = Me.TextBoxDescription.Text.Trim()
            item.Url = Me.TextBoxUrl.Text
            item.ImageUrl = Me.TextBoxImageUrl.Text
            item.NewWindow = Me.CheckBoxNewWindow.Checked
            item.Iframe = Me.CheckBoxIframe.Checked
        End Sub
    End Class
End Namespace
