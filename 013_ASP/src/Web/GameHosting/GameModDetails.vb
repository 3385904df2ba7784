Imports System.Web.UI.WebControls
Imports TCAdmin.GameHosting.SDK.Objects
Imports TCAdmin.SDK.Objects

Namespace Web.GameHosting
    ''' <summary>
    ''' Code-behind of the mod form (~/Interface/GameHosting/UserControls/GameModDetails.ascx) on the
    ''' create and edit mod pages: a mod of the game of ?gameid= (?modid= to edit one), its files, how it
    ''' installs, who may install it, and which of the game's other mods and updates it needs or can't go
    ''' with. The Add/Replace Lines and Remove Lines tabs list the lines of the mod edited, each edited in
    ''' its grid's edit form (EditModAddLine, EditModRemoveLine), which keeps it with the mod.
    ''' </summary>
    Public Class GameModDetails
        Inherits GameItemDetails(Of GameMod)

        Protected WithEvents RadAjaxManager1 As Telerik.Web.UI.RadAjaxManagerProxy
        Protected WithEvents TabModInfo As Telerik.Web.UI.RadTab
        Protected WithEvents TabAddLines As Telerik.Web.UI.RadTab
        Protected WithEvents TabRemoveLines As Telerik.Web.UI.RadTab
        Protected WithEvents RadTabStripModDetails As Telerik.Web.UI.RadTabStrip
        Protected WithEvents LabelModName As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxModName As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents RequiredFieldValidatorModName As TCAdmin.SDK.Web.UI.RequiredFieldValidator
        Protected WithEvents LabelModGroup As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxModGroup As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents LabelComments As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxComments As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents LabelInstallMessage As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxInstallMessage As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents LabelHomePage As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxHomePage As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents RegularExpressionValidatorHomePage As TCAdmin.SDK.Web.UI.RegularExpressionValidator
        Protected WithEvents LabelHelp As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxHelp As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents RegularExpressionValidatorHelp As TCAdmin.SDK.Web.UI.RegularExpressionValidator
        Protected WithEvents LabelWinFile As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxWinFile As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents LabelLinFile As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxLinFile As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents LabelExtractPath As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxExtractPath As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents LabelCommandLine As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxCommandLine As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents LabelRequiredMods As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents ListBoxRequiredMods As TCAdmin.SDK.Web.UI.ListBox
        Protected WithEvents LabelIncompatibleMods As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents ListBoxIncompatibleMods As TCAdmin.SDK.Web.UI.ListBox
        Protected WithEvents LabelRequiredUpdates As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents ListBoxRequiredUpdates As TCAdmin.SDK.Web.UI.ListBox
        Protected WithEvents LabelInstallType As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents RadioButtonBoth As TCAdmin.SDK.Web.UI.RadioButton
        Protected WithEvents RadioButtonDefaultValues As TCAdmin.SDK.Web.UI.RadioButton
        Protected WithEvents RadioButtonConfigEditor As TCAdmin.SDK.Web.UI.RadioButton
        Protected WithEvents RadioButtonSilent As TCAdmin.SDK.Web.UI.RadioButton
        Protected WithEvents CheckBoxInstalledByDefault As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents CheckBoxAskHostname As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents TRAskHostname As System.Web.UI.HtmlControls.HtmlTableRow
        Protected WithEvents CheckBoxAskRConPassword As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents TRAskPassword As System.Web.UI.HtmlControls.HtmlTableRow
        Protected WithEvents CheckBoxAskPrivatePassword As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents TRAskPrivatePassword As System.Web.UI.HtmlControls.HtmlTableRow
        Protected WithEvents CheckBoxUninstallable As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents CheckBoxDisableRestart As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents CheckBoxUserAccess As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents CheckBoxResellerAccess As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents CheckBoxSubAdminAccess As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents PanelInfoContainer As TCAdmin.SDK.Web.UI.Panel
        Protected WithEvents PageViewModInformation As Telerik.Web.UI.RadPageView
        Protected WithEvents GridAddLines As Global.Web.Base.Grid
        Protected WithEvents PageViewAddLines As Telerik.Web.UI.RadPageView
        Protected WithEvents GridRemoveLines As Global.Web.Base.Grid
        Protected WithEvents PageViewRemoveLines As Telerik.Web.UI.RadPageView
        Protected WithEvents RadMultiPageModDetails As Telerik.Web.UI.RadMultiPage

        Protected Overrides ReadOnly Property ItemIdParameter As String = "modid"
        Protected Overrides ReadOnly Property ListPage As String = "~/Interface/GameHosting/GameMods.aspx"
        Protected Overrides ReadOnly Property ValidationGroup As String = "Mod"

        ''' <summary>Lists the game's other mods and its updates, and the mod's lines.</summary>
        Protected Overrides Sub OnInit(e As EventArgs)
            MyBase.OnInit(e)
            Dim modId As String = Me.Request.QueryString("modid")
            ShowLines(Me.GridAddLines, GetType(ModAddLine), "EditModAddLine", CInt(Val(modId)))
            ShowLines(Me.GridRemoveLines, GetType(ModRemoveLine), "EditModRemoveLine", CInt(Val(modId)))
            For Each other As GameMod In ObjectBase.GetList(Of GameMod)().FindAll(Function(m) m.GameId = Me.GameId AndAlso m.Id.ToString() <> modId)
                Me.ListBoxRequiredMods.Items.Add(New ListItem(other.Name, other.Id.ToString()))
                Me.ListBoxIncompatibleMods.Items.Add(New ListItem(other.Name, other.Id.ToString()))
            Next
            For Each update As GameUpdate In ObjectBase.GetList(Of GameUpdate)().FindAll(Function(u) u.GameId = Me.GameId)
                Me.ListBoxRequiredUpdates.Items.Add(New ListItem(update.Name, update.Id.ToString()))
            Next
        End Sub

        Protected Overrides Sub ShowItem(item As GameMod)
            Me.TextBoxModName.Text = item.Name
            Me.TextBoxModGroup.Text = item.ModGroup
            Me.TextBoxComments.Text = item.Comments
            Me.TextBoxInstallMessage.Text = item.InstallMessage
            Me.TextBoxHomePage.Text = item.HomePage
            Me.TextBoxHelp.Text = item.Help
            Me.TextBoxWinFile.Text = item.WindowsFile
            Me.TextBoxLinFile.Text = item.LinuxFile
            Me.TextBoxExtractPath.Text = item.ExtractPath
            Me.TextBoxCommandLine.Text = item.CommandLine
            SelectIds(Me.ListBoxRequiredMods, item.RequiredMods)
            SelectIds(Me.ListBoxIncompatibleMods, item.IncompatibleMods)
            SelectIds(Me.ListBoxRequiredUpdates, item.RequiredUpdates)
            Dim installType As String = If(item.InstallType, "Both")
            Me.RadioButtonBoth.Checked = installType = "Both"
            Me.RadioButtonDefaultValues.Checked = installType = "DefaultValues"
            Me.RadioButtonConfigEditor.Checked = installType = "ConfigEditor"
            Me.RadioButtonSilent.Checked = installType = "Silent"
            Me.CheckBoxInstalledByDefault.Checked = item.InstalledByDefault
            Me.CheckBoxAskHostname.Checked = item.AskHostname
            Me.CheckBoxAskRConPassword.Checked = item.AskRConPassword
            Me.CheckBoxAskPrivatePassword.Checked = item.AskPrivatePassword
            Me.CheckBoxUninstallable.Checked = item.Uninstallable
            Me.CheckBoxDisableRestart.Checked = item.DisableRestart
            Me.CheckBoxUserAccess.Checked = item.UserAccess
            Me.CheckBoxResellerAccess.Checked = item.ResellerAccess
            Me.CheckBoxSubAdminAccess.Checked = item.SubAdminAccess
        End Sub

        Protected Overrides Sub TakeItem(item As GameMod)
            item.Name = Me.TextBoxModName.Text.Trim()
            item.ModGroup = Me.TextBoxModGroup.Text
            item.Comments = Me.TextBoxComments.Text
            item.InstallMessage = Me.TextBoxInstallMessage.Text
            item.HomePage = Me.TextBoxHomePage.Text
            item.Help = Me.TextBoxHelp.Text
            item.WindowsFile = Me.TextBoxWinFile.Text
            item.LinuxFile = Me.TextBoxLinFile.Text
            item.ExtractPath = Me.TextBoxExtractPath.Text
            item.CommandLine = Me.TextBoxCommandLine.Text
            item.RequiredMods = SelectedIds(Me.ListBoxRequiredMods)
            item.IncompatibleMods = SelectedIds(Me.ListBoxIncompatibleMods)
            item.RequiredUpdates = SelectedIds(Me.ListBoxRequiredUpdates)
            item.InstallType = If(Me.RadioButtonDefaultValues.Checked, "DefaultValues", If(Me.RadioButtonConfigEditor.Checked, "ConfigEditor", If(Me.RadioButtonSilent.Checked, "Silent", "Both")))
            item.InstalledByDefault = Me.CheckBoxInstalledByDefault.Checked
            item.AskHostname = Me.CheckBoxAskHostname.Checked
            item.AskRConPassword = Me.CheckBoxAskRConPassword.Checked
            item.AskPrivatePassword = Me.CheckBoxAskPrivatePassword.Checked
            item.Uninstallable = Me.CheckBoxUninstallable.Checked
            item.DisableRestart = Me.CheckBoxDisableRestart.Checked
            item.UserAccess = Me.CheckBoxUserAccess.Checked
            item.ResellerAccess = Me.CheckBoxResellerAccess.Checked
            item.SubAdminAccess = Me.CheckBoxSubAdminAccess.Checked
        End Sub

        ''' <summary>A grid of the mod's lines of a kind, edited in the edit form of that name; a new mod has none yet.</summary>
        Private Shared Sub ShowLines(grid As Global.Web.Base.Grid, lineType As Type, editForm As String, modId As Integer)
            grid.DataSourceAssembly = "TCAdmin.GameHosting.SDK"
            grid.DataSourceClass = lineType.FullName
            grid.Filter = Function(o) DirectCast(o, ModLine).ModId = modId
            grid.Grid.MasterTableView.EditFormSettings.UserControlName = "~/Interface/GameHosting/UserControls/" & editForm & ".ascx"
            grid.CanAddNew = modId > 0
        End Sub

        Private Shared Sub SelectIds(list As ListBox, ids As String)
            Dim chosen As String() = If(ids, String.Empty).Split(","c)
            For Each entry As ListItem In list.Items
                entry.Selected = chosen.Contains(entry.Value)
            Next
        End Sub

        Private Shared Function SelectedIds(list As ListBox) As String
            Return String.Join(",", list.Items.Cast(Of ListItem)().Where(Function(i) i.Selected).Select(Function(i) i.Value))
        End Function
    End Class
End Namespace
