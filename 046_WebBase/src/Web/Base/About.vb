''' <summary>
''' Code-behind of the about page (~/Interface/Base/About.aspx): the panel's version and its licence.
''' While it is not licensed (always here: the licence server can't be had) the page offers the key,
''' name and company form, whose Save asks the licence server to activate them and shows its answer.
''' </summary>
Public Class About
    Inherits TCAdmin.SDK.Web.UI.Page

    Protected WithEvents RadAjaxManager1 As Telerik.Web.UI.RadAjaxManagerProxy
    Protected WithEvents PanelContainer As TCAdmin.SDK.Web.UI.Panel
    Protected WithEvents RadTabStripAbout As Telerik.Web.UI.RadTabStrip
    Protected WithEvents TabLicenseInfo As Telerik.Web.UI.RadTab
    Protected WithEvents TabToolBar1 As Global.Web.Base.TabToolBar
    Protected WithEvents RadMultiPageAbout As Telerik.Web.UI.RadMultiPage
    Protected WithEvents PageViewLicenseInformation As Telerik.Web.UI.RadPageView
    Protected WithEvents LabelKey As TCAdmin.SDK.Web.UI.Label
    Protected WithEvents LabelKeyDisplay As TCAdmin.SDK.Web.UI.Label
    Protected WithEvents TextBoxKey As TCAdmin.SDK.Web.UI.MaskedTextBox
    Protected WithEvents LabelLicensedTo As TCAdmin.SDK.Web.UI.Label
    Protected WithEvents TextBoxLabelLicensedTo As TCAdmin.SDK.Web.UI.TextBoxLabel
    Protected WithEvents RequiredFieldValidatorLicensedTo As TCAdmin.SDK.Web.UI.RequiredFieldValidator
    Protected WithEvents TextBoxLabelLicensedToCompany As TCAdmin.SDK.Web.UI.TextBoxLabel
    Protected WithEvents RequiredFieldValidatorLicensedToCompany As TCAdmin.SDK.Web.UI.RequiredFieldValidator
    Protected WithEvents PlaceHolderSave As TCAdmin.SDK.Web.UI.PlaceHolder
    Protected WithEvents ButtonSaveLicense As TCAdmin.SDK.Web.UI.Button
    Protected WithEvents LabelLicenseType As TCAdmin.SDK.Web.UI.Label
    Protected WithEvents LabelLicenseTypeDisplay As TCAdmin.SDK.Web.UI.Label
    Protected WithEvents LabelLicensedRemotes As TCAdmin.SDK.Web.UI.Label
    Protected WithEvents LabelLicensedRemotesDisplay As TCAdmin.SDK.Web.UI.Label
    Protected WithEvents TRLicensedUserRemotes As System.Web.UI.HtmlControls.HtmlTableRow
    Protected WithEvents LabelLicensedUserRemotes As TCAdmin.SDK.Web.UI.Label
    Protected WithEvents LabelLicensedUserRemotesDisplay As TCAdmin.SDK.Web.UI.Label
    Protected WithEvents LabelLastUpdate As TCAdmin.SDK.Web.UI.Label
    Protected WithEvents LabelLastUpdateDisplay As TCAdmin.SDK.Web.UI.Label

    Protected Overrides Sub OnLoad(e As EventArgs)
        MyBase.OnLoad(e)
        Me.TabToolBar1.ButtonSave.Visible = False
        Me.TabToolBar1.ButtonDelete.Visible = False
        Me.TabToolBar1.ShowInformation("Version " & CheckUpdates.WebVersion.ToString())
        Dim licensed As Boolean = TCAdmin.SDK.Licensing.License.IsLicensed()
        Me.LabelKeyDisplay.Visible = licensed
        Me.TextBoxKey.Visible = Not licensed
        Me.PlaceHolderSave.Visible = Not licensed
        Me.TextBoxLabelLicensedTo.ReadOnly = licensed
        Me.TextBoxLabelLicensedToCompany.ReadOnly = licensed
        Me.LabelLicenseTypeDisplay.Text = If(licensed, "Licensed", "Not licensed")
        Me.LabelLicensedRemotesDisplay.Text = "0"
        Me.LabelLastUpdateDisplay.Text = "Never"
    End Sub

    Private Sub ButtonSaveLicense_Click(sender As Object, e As EventArgs) Handles ButtonSaveLicense.Click
        If Not Me.IsValid Then Return
        Dim refusal As String = TCAdmin.SDK.Licensing.License.Activate(Me.TextBoxKey.Text.Trim(), Me.TextBoxLabelLicensedTo.Text.Trim(), Me.TextBoxLabelLicensedToCompany.Text.Trim())
        If refusal Is Nothing Then
            Me.TabToolBar1.ShowInformation("The license has been activated.")
        Else
            Me.TabToolBar1.ShowError(refusal)
        End If
    End Sub
End Class
