Option Strict On
Option Explicit On


Namespace ASP
<System.Runtime.CompilerServices.CompilerGlobalScope()>
Public Class interface_gamehosting_usercontrols_gamemoddetails_ascx
    Inherits Global.Web.GameHosting.GameModDetails

    Private Shared __initialized As Boolean

    Private Shared __stringResource As Object

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Sub New()
        Me.AppRelativeVirtualPath = "~/Interface/GameHosting/UserControls/GameModDetails.ascx"
        If Not __initialized Then
            __stringResource = Me.ReadStringResource()
            __initialized = True
        End If
    End Sub

    '''<summary>
    '''Profile property.
    '''</summary>
    '''<remarks>
    '''Auto-generated property.
    '''</remarks>
    Protected ReadOnly Property Profile() As System.Web.Profile.DefaultProfile
        Get
            Return CType(Me.Context.Profile, System.Web.Profile.DefaultProfile)
        End Get
    End Property

    '''<summary>
    '''Get a value indicating whether page event were auto-wired by ASP.NET
    '''</summary>
    Protected Overrides ReadOnly Property SupportAutoEvents As Boolean
        Get
            Return False
        End Get
    End Property

    '''<summary>
    '''ApplicationInstance property.
    '''</summary>
    '''<remarks>
    '''Auto-generated property.
    '''</remarks>
    Protected ReadOnly Property ApplicationInstance() As Global.ASP.global_asax
        Get
            Return CType(Me.Context.ApplicationInstance, Global.ASP.global_asax)
        End Get
    End Property

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadAjaxManager1() As Telerik.Web.UI.RadAjaxManagerProxy
        Dim __ctrl As New Telerik.Web.UI.RadAjaxManagerProxy
        Me.RadAjaxManager1 = __ctrl
        __ctrl.ID = "RadAjaxManager1"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTabModInfo() As Telerik.Web.UI.RadTab
        Dim __ctrl As New Telerik.Web.UI.RadTab
        Me.TabModInfo = __ctrl
        CType(__ctrl, System.Web.UI.Control).ApplyStyleSheetSkin(Me.Page)
        __ctrl.Text = "General Information"
        __ctrl.PageViewID = "PageViewModInformation"
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("ID", "TabModInfo")
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTabAddLines() As Telerik.Web.UI.RadTab
        Dim __ctrl As New Telerik.Web.UI.RadTab
        Me.TabAddLines = __ctrl
        CType(__ctrl, System.Web.UI.Control).ApplyStyleSheetSkin(Me.Page)
        __ctrl.Text = "Add/Replace Lines"
        __ctrl.PageViewID = "PageViewAddLines"
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("ID", "TabAddLines")
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTabRemoveLines() As Telerik.Web.UI.RadTab
        Dim __ctrl As New Telerik.Web.UI.RadTab
        Me.TabRemoveLines = __ctrl
        CType(__ctrl, System.Web.UI.Control).ApplyStyleSheetSkin(Me.Page)
        __ctrl.Text = "Remove Lines"
        __ctrl.PageViewID = "PageViewRemoveLines"
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("ID", "TabRemoveLines")
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control2(__ctrl As Telerik.Web.UI.RadTabCollection)

        Dim __ctrl0 As Telerik.Web.UI.RadTab = Me.__BuildControlTabModInfo
        __ctrl.Add(__ctrl0)

        Dim __ctrl1 As Telerik.Web.UI.RadTab = Me.__BuildControlTabAddLines
        __ctrl.Add(__ctrl1)

        Dim __ctrl2 As Telerik.Web.UI.RadTab = Me.__BuildControlTabRemoveLines
        __ctrl.Add(__ctrl2)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadTabStripModDetails() As Telerik.Web.UI.RadTabStrip
        Dim __ctrl As New Telerik.Web.UI.RadTabStrip
        Me.RadTabStripModDetails = __ctrl
        CType(__ctrl, Telerik.Web.UI.RadDataBoundControl).SkinID = "RadTabStrip"
        CType(__ctrl, System.Web.UI.Control).ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "RadTabStripModDetails"
        __ctrl.MultiPageID = "RadMultiPageModDetails"
        __ctrl.SelectedIndex = 0
        __ctrl.ValidationGroup = "Mod"
        Me.__BuildControl__control2(__ctrl.Tabs)
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTabToolBar1() As Global.ASP.interface_base_usercontrols_tabtoolbar_ascx
        Dim __ctrl As New Global.ASP.interface_base_usercontrols_tabtoolbar_ascx
        Me.TabToolBar1 = __ctrl
        Me.TabToolBar1.InitializeAsUserControl(Page)
        __ctrl.ID = "TabToolBar1"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelModName() As TCAdmin.SDK.Web.UI.Label
        Dim __ctrl As New TCAdmin.SDK.Web.UI.Label
        Me.LabelModName = __ctrl
        CType(__ctrl, System.Web.UI.WebControls.WebControl).SkinID = "Label"
        CType(__ctrl, System.Web.UI.Control).ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelModName"
        __ctrl.Text = "Name:"
        CType(__ctrl, System.Web.UI.Control).EnableViewState = false
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTextBoxModName() As TCAdmin.SDK.Web.UI.TextBox
        Dim __ctrl As New TCAdmin.SDK.Web.UI.TextBox
        Me.TextBoxModName = __ctrl
        CType(__ctrl, System.Web.UI.WebControls.WebControl).SkinID = "TextBox"
        CType(__ctrl, System.Web.UI.Control).ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "TextBoxModName"
        CType(__ctrl, System.Web.UI.WebControls.TextBox).MaxLength = 100
        __ctrl.DefaultFocus = true
        CType(__ctrl, System.Web.UI.WebControls.WebControl).ToolTip = "This mod's name."
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRequiredFieldValidatorModName() As TCAdmin.SDK.Web.UI.RequiredFieldValidator
        Dim __ctrl As New TCAdmin.SDK.Web.UI.RequiredFieldValidator
        Me.RequiredFieldValidatorModName = __ctrl
        CType(__ctrl, System.Web.UI.Control).ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "RequiredFieldValidatorModName"
        CType(__ctrl, System.Web.UI.WebControls.BaseValidator).Display = System.Web.UI.WebControls.ValidatorDisplay.Dynamic
        CType(__ctrl, System.Web.UI.WebControls.BaseValidator).ControlToValidate = "TextBoxModName"
        CType(__ctrl, System.Web.UI.WebControls.BaseValidator).ValidationGroup = "Mod"
        CType(__ctrl, System.Web.UI.WebControls.BaseValidator).ErrorMessage = "The mod name is required."
        CType(__ctrl, System.Web.UI.WebControls.BaseValidator).SetFocusOnError = true
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelModGroup() As TCAdmin.SDK.Web.UI.Label
        Dim __ctrl As New TCAdmin.SDK.Web.UI.Label
        Me.LabelModGroup = __ctrl
        CType(__ctrl, System.Web.UI.WebControls.WebControl).SkinID = "Label"
        CType(__ctrl, System.Web.UI.Control).ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelModGroup"
        __ctrl.Text = "Group Name:"
        CType(__ctrl, System.Web.UI.Control).EnableViewState = false
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTextBoxModGroup() As TCAdmin.SDK.Web.UI.TextBox
        Dim __ctrl As New TCAdmin.SDK.Web.UI.TextBox
        Me.TextBoxModGroup = __ctrl
        CType(__ctrl, System.Web.UI.WebControls.WebControl).SkinID = "TextBox"
        CType(__ctrl, System.Web.UI.Control).ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "TextBoxModGroup"
        CType(__ctrl, System.Web.UI.WebControls.TextBox).MaxLength = 100
        CType(__ctrl, System.Web.UI.WebControls.WebControl).ToolTip = "If you want to group mods, enter the name of the group."
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelComments() As TCAdmin.SDK.Web.UI.Label
        Dim __ctrl As New TCAdmin.SDK.Web.UI.Label
        Me.LabelComments = __ctrl
        CType(__ctrl, System.Web.UI.WebControls.WebControl).SkinID = "Label"
        CType(__ctrl, System.Web.UI.Control).ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelComments"
        CType(__ctrl, System.Web.UI.Control).EnableViewState = false
        __ctrl.Text = "Comments:"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTextBoxComments() As TCAdmin.SDK.Web.UI.TextBox
        Dim __ctrl As New TCAdmin.SDK.Web.UI.TextBox
        Me.TextBoxComments = __ctrl
        CType(__ctrl, System.Web.UI.WebControls.WebControl).SkinID = "TextAreaWrap"
        CType(__ctrl, System.Web.UI.Control).ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "TextBoxComments"
        CType(__ctrl, System.Web.UI.WebControls.TextBox).TextMode = System.Web.UI.WebControls.TextBoxMode.MultiLine
        CType(__ctrl, System.Web.UI.WebControls.WebControl).ToolTip = "Comments for this mod."
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelInstallMessage() As TCAdmin.SDK.Web.UI.Label
        Dim __ctrl As New TCAdmin.SDK.Web.UI.Label
        Me.LabelInstallMessage = __ctrl
        CType(__ctrl, System.Web.UI.WebControls.WebControl).SkinID = "Label"
        CType(__ctrl, System.Web.UI.Control).ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelInstallMessage"
        CType(__ctrl, System.Web.UI.Control).EnableViewState = false
        __ctrl.Text = "Install Message:"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTextBoxInstallMessage() As TCAdmin.SDK.Web.UI.TextBox
        Dim __ctrl As New TCAdmin.SDK.Web.UI.TextBox
        Me.TextBoxInstallMessage = __ctrl
        CType(__ctrl, System.Web.UI.WebControls.WebControl).SkinID = "TextAreaWrap"
        CType(__ctrl, System.Web.UI.Control).ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "TextBoxInstallMessage"
        CType(__ctrl, System.Web.UI.WebControls.TextBox).TextMode = System.Web.UI.WebControls.TextBoxMode.MultiLine
        CType(__ctrl, System.Web.UI.WebControls.WebControl).ToolTip = "Message shown to the user when the mod is installed. HTML is supported."
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelHomePage() As TCAdmin.SDK.Web.UI.Label
        Dim __ctrl As New TCAdmin.SDK.Web.UI.Label
        Me.LabelHomePage = __ctrl
        CType(__ctrl, System.Web.UI.WebControls.WebControl).SkinID = "Label"
        CType(__ctrl, System.Web.UI.Control).ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelHomePage"
        __ctrl.Text = "Homepage Url:"
        CType(__ctrl, System.Web.UI.Control).EnableViewState = false
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTextBoxHomePage() As TCAdmin.SDK.Web.UI.TextBox
        Dim __ctrl As New TCAdmin.SDK.Web.UI.TextBox
        Me.TextBoxHomePage = __ctrl
        CType(__ctrl, System.Web.UI.WebControls.WebControl).SkinID = "TextBox"
        CType(__ctrl, System.Web.UI.Control).ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "TextBoxHomePage"
        CType(__ctrl, System.Web.UI.WebControls.TextBox).MaxLength = 255
        CType(__ctrl, System.Web.UI.WebControls.WebControl).ToolTip = "This mod's homepage url."
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRegularExpressionValidatorHomePage() As TCAdmin.SDK.Web.UI.RegularExpressionValidator
        Dim __ctrl As New TCAdmin.SDK.Web.UI.RegularExpressionValidator
        Me.RegularExpressionValidatorHomePage = __ctrl
        CType(__ctrl, System.Web.UI.Control).ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "RegularExpressionValidatorHomePage"
        CType(__ctrl, System.Web.UI.WebControls.BaseValidator).ControlToValidate = "TextBoxHomePage"
        CType(__ctrl, System.Web.UI.WebControls.BaseValidator).Display = System.Web.UI.WebControls.ValidatorDisplay.Dynamic
        CType(__ctrl, System.Web.UI.WebControls.RegularExpressionValidator).ValidationExpression = "(ftp|http|https):\/\/(\w+:{0,1}\w*@)?(\S+)(:[0-9]+)?(\/|\/([\w#!:.?+=&%@!\-\/]))?"
        CType(__ctrl, System.Web.UI.WebControls.BaseValidator).ValidationGroup = "Mod"
        CType(__ctrl, System.Web.UI.WebControls.BaseValidator).ErrorMessage = "The homepage url is not valid."
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelHelp() As TCAdmin.SDK.Web.UI.Label
        Dim __ctrl As New TCAdmin.SDK.Web.UI.Label
        Me.LabelHelp = __ctrl
        CType(__ctrl, System.Web.UI.WebControls.WebControl).SkinID = "Label"
        CType(__ctrl, System.Web.UI.Control).ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelHelp"
        __ctrl.Text = "Help Url:"
        CType(__ctrl, System.Web.UI.Control).EnableViewState = false
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTextBoxHelp() As TCAdmin.SDK.Web.UI.TextBox
        Dim __ctrl As New TCAdmin.SDK.Web.UI.TextBox
        Me.TextBoxHelp = __ctrl
        CType(__ctrl, System.Web.UI.WebControls.WebControl).SkinID = "TextBox"
        CType(__ctrl, System.Web.UI.Control).ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "TextBoxHelp"
        CType(__ctrl, System.Web.UI.WebControls.TextBox).MaxLength = 255
        CType(__ctrl, System.Web.UI.WebControls.WebControl).ToolTip = "This mod's help url."
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRegularExpressionValidatorHelp() As TCAdmin.SDK.Web.UI.RegularExpressionValidator
        Dim __ctrl As New TCAdmin.SDK.Web.UI.RegularExpressionValidator
        Me.RegularExpressionValidatorHelp = __ctrl
        CType(__ctrl, System.Web.UI.Control).ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "RegularExpressionValidatorHelp"
        CType(__ctrl, System.Web.UI.WebControls.BaseValidator).ControlToValidate = "TextBoxHelp"
        CType(__ctrl, System.Web.UI.WebControls.BaseValidator).Display = System.Web.UI.WebControls.ValidatorDisplay.Dynamic
        CType(__ctrl, System.Web.UI.WebControls.RegularExpressionValidator).ValidationExpression = "(ftp|http|https):\/\/(\w+:{0,1}\w*@)?(\S+)(:[0-9]+)?(\/|\/([\w#!:.?+=&%@!\-\/]))?"
        CType(__ctrl, System.Web.UI.WebControls.BaseValidator).ValidationGroup = "Mod"
        CType(__ctrl, System.Web.UI.WebControls.BaseValidator).ErrorMessage = "The help url is not valid."
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelWinFile() As TCAdmin.SDK.Web.UI.Label
        Dim __ctrl As New TCAdmin.SDK.Web.UI.Label
        Me.LabelWinFile = __ctrl
        CType(__ctrl, System.Web.UI.WebControls.WebControl).SkinID = "Label"
        CType(__ctrl, System.Web.UI.Control).ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelWinFile"
        __ctrl.Text = "Windows File or URL:"
        CType(__ctrl, System.Web.UI.Control).EnableViewState = false
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTextBoxWinFile() As TCAdmin.SDK.Web.UI.TextBox
        Dim __ctrl As New TCAdmin.SDK.Web.UI.TextBox
        Me.TextBoxWinFile = __ctrl
        CType(__ctrl, System.Web.UI.WebControls.WebControl).SkinID = "TextBox"
        CType(__ctrl, System.Web.UI.Control).ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "TextBoxWinFile"
        CType(__ctrl, System.Web.UI.WebControls.TextBox).MaxLength = 255
        CType(__ctrl, System.Web.UI.WebControls.WebControl).ToolTip = "The file that will be extracted for Windows game servers. If left blank, the mod is not supported on Windows. If the mod doesn't require a file set the value to none. The file should be placed in GameFiles\GameFolder\TCA.Mods\. To specify a different save name for the URL separate the save name with a space like this: http://downloadserer/file savename."
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelLinFile() As TCAdmin.SDK.Web.UI.Label
        Dim __ctrl As New TCAdmin.SDK.Web.UI.Label
        Me.LabelLinFile = __ctrl
        CType(__ctrl, System.Web.UI.WebControls.WebControl).SkinID = "Label"
        CType(__ctrl, System.Web.UI.Control).ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelLinFile"
        __ctrl.Text = "Linux File or URL:"
        CType(__ctrl, System.Web.UI.Control).EnableViewState = false
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTextBoxLinFile() As TCAdmin.SDK.Web.UI.TextBox
        Dim __ctrl As New TCAdmin.SDK.Web.UI.TextBox
        Me.TextBoxLinFile = __ctrl
        CType(__ctrl, System.Web.UI.WebControls.WebControl).SkinID = "TextBox"
        CType(__ctrl, System.Web.UI.Control).ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "TextBoxLinFile"
        CType(__ctrl, System.Web.UI.WebControls.TextBox).MaxLength = 255
        CType(__ctrl, System.Web.UI.WebControls.WebControl).ToolTip = "The file that will be extracted for Linux game servers. If left blank, the mod is not supported on Linux. If the mod doesn't require a file set the value to none. The file should be placed in GameFiles\GameFolder\TCA.Mods\. To specify a different save name for the URL separate the save name with a space like this: http://downloadserer/file savename."
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelExtractPath() As TCAdmin.SDK.Web.UI.Label
        Dim __ctrl As New TCAdmin.SDK.Web.UI.Label
        Me.LabelExtractPath = __ctrl
        CType(__ctrl, System.Web.UI.WebControls.WebControl).SkinID = "Label"
        CType(__ctrl, System.Web.UI.Control).ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelExtractPath"
        __ctrl.Text = "Extract Path:"
        CType(__ctrl, System.Web.UI.Control).EnableViewState = false
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTextBoxExtractPath() As TCAdmin.SDK.Web.UI.TextBox
        Dim __ctrl As New TCAdmin.SDK.Web.UI.TextBox
        Me.TextBoxExtractPath = __ctrl
        CType(__ctrl, System.Web.UI.WebControls.WebControl).SkinID = "TextBox"
        CType(__ctrl, System.Web.UI.Control).ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "TextBoxExtractPath"
        CType(__ctrl, System.Web.UI.WebControls.TextBox).MaxLength = 255
        CType(__ctrl, System.Web.UI.WebControls.WebControl).ToolTip = "The relative path where the file will be extracted."
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelCommandLine() As TCAdmin.SDK.Web.UI.Label
        Dim __ctrl As New TCAdmin.SDK.Web.UI.Label
        Me.LabelCommandLine = __ctrl
        CType(__ctrl, System.Web.UI.WebControls.WebControl).SkinID = "Label"
        CType(__ctrl, System.Web.UI.Control).ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelCommandLine"
        __ctrl.Text = "Commandline:"
        CType(__ctrl, System.Web.UI.Control).EnableViewState = false
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTextBoxCommandLine() As TCAdmin.SDK.Web.UI.TextBox
        Dim __ctrl As New TCAdmin.SDK.Web.UI.TextBox
        Me.TextBoxCommandLine = __ctrl
        CType(__ctrl, System.Web.UI.WebControls.WebControl).SkinID = "TextBox"
        CType(__ctrl, System.Web.UI.Control).ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "TextBoxCommandLine"
        CType(__ctrl, System.Web.UI.WebControls.WebControl).ToolTip = "Specify the commandline used by this mod. Default and custom variables can be used. Leave blank if the mod does not require a change in the commandline."
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelRequiredMods() As TCAdmin.SDK.Web.UI.Label
        Dim __ctrl As New TCAdmin.SDK.Web.UI.Label
        Me.LabelRequiredMods = __ctrl
        CType(__ctrl, System.Web.UI.WebControls.WebControl).SkinID = "Label"
        CType(__ctrl, System.Web.UI.Control).ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelRequiredMods"
        __ctrl.Text = "Required Mods:"
        CType(__ctrl, System.Web.UI.Control).EnableViewState = false
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlListBoxRequiredMods() As TCAdmin.SDK.Web.UI.ListBox
        Dim __ctrl As New TCAdmin.SDK.Web.UI.ListBox
        Me.ListBoxRequiredMods = __ctrl
        CType(__ctrl, System.Web.UI.WebControls.WebControl).SkinID = "ListBox"
        CType(__ctrl, System.Web.UI.Control).ApplyStyleSheetSkin(Me.Page)
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "min-width:300px")
        __ctrl.ID = "ListBoxRequiredMods"
        CType(__ctrl, System.Web.UI.WebControls.ListControl).DataTextField = "Name"
        CType(__ctrl, System.Web.UI.WebControls.ListControl).DataValueField = "ModId"
        CType(__ctrl, System.Web.UI.WebControls.ListBox).SelectionMode = System.Web.UI.WebControls.ListSelectionMode.Multiple
        CType(__ctrl, System.Web.UI.WebControls.ListBox).Rows = 8
        CType(__ctrl, System.Web.UI.WebControls.WebControl).ToolTip = "Select the mods that are required by this mod. Only select the mod directly required by this mod. For example the AMX Mod X cstrike addon requires AMX Mod X, not Metamod."
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelIncompatibleMods() As TCAdmin.SDK.Web.UI.Label
        Dim __ctrl As New TCAdmin.SDK.Web.UI.Label
        Me.LabelIncompatibleMods = __ctrl
        CType(__ctrl, System.Web.UI.WebControls.WebControl).SkinID = "Label"
        CType(__ctrl, System.Web.UI.Control).ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelIncompatibleMods"
        __ctrl.Text = "Incompatible Mods:"
        CType(__ctrl, System.Web.UI.Control).EnableViewState = false
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlListBoxIncompatibleMods() As TCAdmin.SDK.Web.UI.ListBox
        Dim __ctrl As New TCAdmin.SDK.Web.UI.ListBox
        Me.ListBoxIncompatibleMods = __ctrl
        CType(__ctrl, System.Web.UI.WebControls.WebControl).SkinID = "ListBox"
        CType(__ctrl, System.Web.UI.Control).ApplyStyleSheetSkin(Me.Page)
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "min-width:300px")
        __ctrl.ID = "ListBoxIncompatibleMods"
        CType(__ctrl, System.Web.UI.WebControls.ListControl).DataTextField = "Name"
        CType(__ctrl, System.Web.UI.WebControls.ListControl).DataValueField = "ModId"
        CType(__ctrl, System.Web.UI.WebControls.ListBox).SelectionMode = System.Web.UI.WebControls.ListSelectionMode.Multiple
        CType(__ctrl, System.Web.UI.WebControls.ListBox).Rows = 8
        CType(__ctrl, System.Web.UI.WebControls.WebControl).ToolTip = "Select the mods that are not compatible with this mod."
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelRequiredUpdates() As TCAdmin.SDK.Web.UI.Label
        Dim __ctrl As New TCAdmin.SDK.Web.UI.Label
        Me.LabelRequiredUpdates = __ctrl
        CType(__ctrl, System.Web.UI.WebControls.WebControl).SkinID = "Label"
        CType(__ctrl, System.Web.UI.Control).ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelRequiredUpdates"
        __ctrl.Text = "Required Updates:"
        CType(__ctrl, System.Web.UI.Control).EnableViewState = false
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlListBoxRequiredUpdates() As TCAdmin.SDK.Web.UI.ListBox
        Dim __ctrl As New TCAdmin.SDK.Web.UI.ListBox
        Me.ListBoxRequiredUpdates = __ctrl
        CType(__ctrl, System.Web.UI.WebControls.WebControl).SkinID = "ListBox"
        CType(__ctrl, System.Web.UI.Control).ApplyStyleSheetSkin(Me.Page)
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "min-width:300px")
        __ctrl.ID = "ListBoxRequiredUpdates"
        CType(__ctrl, System.Web.UI.WebControls.ListControl).DataTextField = "Name"
        CType(__ctrl, System.Web.UI.WebControls.ListControl).DataValueField = "UpdateId"
        CType(__ctrl, System.Web.UI.WebControls.ListBox).SelectionMode = System.Web.UI.WebControls.ListSelectionMode.Multiple
        CType(__ctrl, System.Web.UI.WebControls.ListBox).Rows = 8
        CType(__ctrl, System.Web.UI.WebControls.WebControl).ToolTip = "Select the updates that are required by this mod."
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelInstallType() As TCAdmin.SDK.Web.UI.Label
        Dim __ctrl As New TCAdmin.SDK.Web.UI.Label
        Me.LabelInstallType = __ctrl
        CType(__ctrl, System.Web.UI.WebControls.WebControl).SkinID = "Label"
        CType(__ctrl, System.Web.UI.Control).ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelInstallType"
        __ctrl.Text = "Install Type:"
        CType(__ctrl, System.Web.UI.Control).EnableViewState = false
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadioButtonBoth() As TCAdmin.SDK.Web.UI.RadioButton
        Dim __ctrl As New TCAdmin.SDK.Web.UI.RadioButton
        Me.RadioButtonBoth = __ctrl
        CType(__ctrl, System.Web.UI.WebControls.WebControl).SkinID = "RadioButton"
        CType(__ctrl, System.Web.UI.Control).ApplyStyleSheetSkin(Me.Page)
        CType(__ctrl, System.Web.UI.WebControls.CheckBox).Checked = true
        CType(__ctrl, System.Web.UI.WebControls.RadioButton).GroupName = "InstallType"
        __ctrl.ID = "RadioButtonBoth"
        CType(__ctrl, System.Web.UI.WebControls.CheckBox).Text = "Default values/configuration editor"
        CType(__ctrl, System.Web.UI.WebControls.WebControl).ToolTip = "The mod will be configured using the default values or configuration editor depending on user selection."
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadioButtonDefaultValues() As TCAdmin.SDK.Web.UI.RadioButton
        Dim __ctrl As New TCAdmin.SDK.Web.UI.RadioButton
        Me.RadioButtonDefaultValues = __ctrl
        CType(__ctrl, System.Web.UI.WebControls.WebControl).SkinID = "RadioButton"
        CType(__ctrl, System.Web.UI.Control).ApplyStyleSheetSkin(Me.Page)
        CType(__ctrl, System.Web.UI.WebControls.RadioButton).GroupName = "InstallType"
        __ctrl.ID = "RadioButtonDefaultValues"
        CType(__ctrl, System.Web.UI.WebControls.CheckBox).Text = "Default values"
        CType(__ctrl, System.Web.UI.WebControls.WebControl).ToolTip = "The mod will be configured only using the default values (hostname, rcon password, private password)."
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadioButtonConfigEditor() As TCAdmin.SDK.Web.UI.RadioButton
        Dim __ctrl As New TCAdmin.SDK.Web.UI.RadioButton
        Me.RadioButtonConfigEditor = __ctrl
        CType(__ctrl, System.Web.UI.WebControls.WebControl).SkinID = "RadioButton"
        CType(__ctrl, System.Web.UI.Control).ApplyStyleSheetSkin(Me.Page)
        CType(__ctrl, System.Web.UI.WebControls.RadioButton).GroupName = "InstallType"
        __ctrl.ID = "RadioButtonConfigEditor"
        CType(__ctrl, System.Web.UI.WebControls.CheckBox).Text = "Configuration editor"
        CType(__ctrl, System.Web.UI.WebControls.WebControl).ToolTip = "The mod will be configured only using the configuration editor."
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadioButtonSilent() As TCAdmin.SDK.Web.UI.RadioButton
        Dim __ctrl As New TCAdmin.SDK.Web.UI.RadioButton
        Me.RadioButtonSilent = __ctrl
        CType(__ctrl, System.Web.UI.WebControls.WebControl).SkinID = "RadioButton"
        CType(__ctrl, System.Web.UI.Control).ApplyStyleSheetSkin(Me.Page)
        CType(__ctrl, System.Web.UI.WebControls.RadioButton).GroupName = "InstallType"
        __ctrl.ID = "RadioButtonSilent"
        CType(__ctrl, System.Web.UI.WebControls.CheckBox).Text = "Silent"
        CType(__ctrl, System.Web.UI.WebControls.WebControl).ToolTip = "The mod will be installed silently without asking for variable values. The default or stored values will be used."
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlCheckBoxInstalledByDefault() As TCAdmin.SDK.Web.UI.CheckBox
        Dim __ctrl As New TCAdmin.SDK.Web.UI.CheckBox
        Me.CheckBoxInstalledByDefault = __ctrl
        CType(__ctrl, System.Web.UI.WebControls.WebControl).SkinID = "CheckBox"
        CType(__ctrl, System.Web.UI.Control).ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "CheckBoxInstalledByDefault"
        CType(__ctrl, System.Web.UI.WebControls.CheckBox).Text = "Installed by default"
        CType(__ctrl, System.Web.UI.WebControls.WebControl).ToolTip = "Specify if the mod is included in the default game installation. You must install the mod in the base game files. TCAdmin will not install the mod when the game server is created or reinstalled."
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control4() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlTableCell("td")
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldName")
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlCheckBoxAskHostname() As TCAdmin.SDK.Web.UI.CheckBox
        Dim __ctrl As New TCAdmin.SDK.Web.UI.CheckBox
        Me.CheckBoxAskHostname = __ctrl
        CType(__ctrl, System.Web.UI.WebControls.WebControl).SkinID = "CheckBox"
        CType(__ctrl, System.Web.UI.Control).ApplyStyleSheetSkin(Me.Page)
        CType(__ctrl, System.Web.UI.WebControls.CheckBox).Checked = true
        __ctrl.ID = "CheckBoxAskHostname"
        CType(__ctrl, System.Web.UI.WebControls.CheckBox).Text = "Ask for hostname"
        CType(__ctrl, System.Web.UI.WebControls.WebControl).ToolTip = "Specify if the mod requires the user to enter the hostname. If unchecked, the saved hostname will be used."
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control5() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlTableCell("td")
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldValue")

        Dim __parser As System.Web.UI.IParserAccessor = __ctrl

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(ControlChars.CrLf & "                    "))

        Dim __ctrl1 As TCAdmin.SDK.Web.UI.CheckBox = Me.__BuildControlCheckBoxAskHostname
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(ControlChars.CrLf & "                "))
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control3(__ctrl As System.Web.UI.HtmlControls.HtmlTableCellCollection)

        Dim __ctrl0 As System.Web.UI.HtmlControls.HtmlTableCell = Me.__BuildControl__control4
        __ctrl.Add(__ctrl0)

        Dim __ctrl1 As System.Web.UI.HtmlControls.HtmlTableCell = Me.__BuildControl__control5
        __ctrl.Add(__ctrl1)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTRAskHostname() As System.Web.UI.HtmlControls.HtmlTableRow
        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlTableRow
        Me.TRAskHostname = __ctrl
        __ctrl.ID = "TRAskHostname"
        __ctrl.Visible = false
        Me.__BuildControl__control3(__ctrl.Cells)
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control7() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlTableCell("td")
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldName")
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlCheckBoxAskRConPassword() As TCAdmin.SDK.Web.UI.CheckBox
        Dim __ctrl As New TCAdmin.SDK.Web.UI.CheckBox
        Me.CheckBoxAskRConPassword = __ctrl
        CType(__ctrl, System.Web.UI.WebControls.WebControl).SkinID = "CheckBox"
        CType(__ctrl, System.Web.UI.Control).ApplyStyleSheetSkin(Me.Page)
        CType(__ctrl, System.Web.UI.WebControls.CheckBox).Checked = true
        __ctrl.ID = "CheckBoxAskRConPassword"
        CType(__ctrl, System.Web.UI.WebControls.CheckBox).Text = "Ask for rcon password"
        CType(__ctrl, System.Web.UI.WebControls.WebControl).ToolTip = "Specify if the mod requires the user to enter the RCON password. If unchecked, the saved rcon password will be used."
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control8() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlTableCell("td")
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldValue")

        Dim __parser As System.Web.UI.IParserAccessor = __ctrl

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(ControlChars.CrLf & "                    "))

        Dim __ctrl1 As TCAdmin.SDK.Web.UI.CheckBox = Me.__BuildControlCheckBoxAskRConPassword
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(ControlChars.CrLf & "                "))
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control6(__ctrl As System.Web.UI.HtmlControls.HtmlTableCellCollection)

        Dim __ctrl0 As System.Web.UI.HtmlControls.HtmlTableCell = Me.__BuildControl__control7
        __ctrl.Add(__ctrl0)

        Dim __ctrl1 As System.Web.UI.HtmlControls.HtmlTableCell = Me.__BuildControl__control8
        __ctrl.Add(__ctrl1)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTRAskPassword() As System.Web.UI.HtmlControls.HtmlTableRow
        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlTableRow
        Me.TRAskPassword = __ctrl
        __ctrl.ID = "TRAskPassword"
        __ctrl.Visible = false
        Me.__BuildControl__control6(__ctrl.Cells)
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control10() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlTableCell("td")
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldName")
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlCheckBoxAskPrivatePassword() As TCAdmin.SDK.Web.UI.CheckBox
        Dim __ctrl As New TCAdmin.SDK.Web.UI.CheckBox
        Me.CheckBoxAskPrivatePassword = __ctrl
        CType(__ctrl, System.Web.UI.WebControls.WebControl).SkinID = "CheckBox"
        CType(__ctrl, System.Web.UI.Control).ApplyStyleSheetSkin(Me.Page)
        CType(__ctrl, System.Web.UI.WebControls.CheckBox).Checked = true
        __ctrl.ID = "CheckBoxAskPrivatePassword"
        CType(__ctrl, System.Web.UI.WebControls.CheckBox).Text = "Ask for private password"
        CType(__ctrl, System.Web.UI.WebControls.WebControl).ToolTip = "Specify if the mod requires the user to enter the private password. If unchecked, the saved private password will be used. This only applies to private services."
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control11() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlTableCell("td")
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldValue")

        Dim __parser As System.Web.UI.IParserAccessor = __ctrl

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(ControlChars.CrLf & "                    "))

        Dim __ctrl1 As TCAdmin.SDK.Web.UI.CheckBox = Me.__BuildControlCheckBoxAskPrivatePassword
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(ControlChars.CrLf & "                "))
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control9(__ctrl As System.Web.UI.HtmlControls.HtmlTableCellCollection)

        Dim __ctrl0 As System.Web.UI.HtmlControls.HtmlTableCell = Me.__BuildControl__control10
        __ctrl.Add(__ctrl0)

        Dim __ctrl1 As System.Web.UI.HtmlControls.HtmlTableCell = Me.__BuildControl__control11
        __ctrl.Add(__ctrl1)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTRAskPrivatePassword() As System.Web.UI.HtmlControls.HtmlTableRow
        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlTableRow
        Me.TRAskPrivatePassword = __ctrl
        __ctrl.ID = "TRAskPrivatePassword"
        __ctrl.Visible = false
        Me.__BuildControl__control9(__ctrl.Cells)
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlCheckBoxUninstallable() As TCAdmin.SDK.Web.UI.CheckBox
        Dim __ctrl As New TCAdmin.SDK.Web.UI.CheckBox
        Me.CheckBoxUninstallable = __ctrl
        CType(__ctrl, System.Web.UI.WebControls.WebControl).SkinID = "CheckBox"
        CType(__ctrl, System.Web.UI.Control).ApplyStyleSheetSkin(Me.Page)
        CType(__ctrl, System.Web.UI.WebControls.CheckBox).Checked = true
        __ctrl.ID = "CheckBoxUninstallable"
        CType(__ctrl, System.Web.UI.WebControls.CheckBox).Text = "Can be uninstalled"
        CType(__ctrl, System.Web.UI.WebControls.WebControl).ToolTip = "Specify if the mod can be uninstalled."
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlCheckBoxDisableRestart() As TCAdmin.SDK.Web.UI.CheckBox
        Dim __ctrl As New TCAdmin.SDK.Web.UI.CheckBox
        Me.CheckBoxDisableRestart = __ctrl
        CType(__ctrl, System.Web.UI.WebControls.WebControl).SkinID = "CheckBox"
        CType(__ctrl, System.Web.UI.Control).ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "CheckBoxDisableRestart"
        CType(__ctrl, System.Web.UI.WebControls.CheckBox).Text = "Disable restart"
        CType(__ctrl, System.Web.UI.WebControls.WebControl).ToolTip = "Specify if the service is not restarted when the mod is installed or uninstalled."
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlCheckBoxUserAccess() As TCAdmin.SDK.Web.UI.CheckBox
        Dim __ctrl As New TCAdmin.SDK.Web.UI.CheckBox
        Me.CheckBoxUserAccess = __ctrl
        CType(__ctrl, System.Web.UI.WebControls.WebControl).SkinID = "CheckBox"
        CType(__ctrl, System.Web.UI.Control).ApplyStyleSheetSkin(Me.Page)
        CType(__ctrl, System.Web.UI.WebControls.CheckBox).Checked = true
        __ctrl.ID = "CheckBoxUserAccess"
        CType(__ctrl, System.Web.UI.WebControls.CheckBox).Text = "User access"
        CType(__ctrl, System.Web.UI.WebControls.WebControl).ToolTip = "Specify if the mod can installed/uninstalled by the user."
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlCheckBoxResellerAccess() As TCAdmin.SDK.Web.UI.CheckBox
        Dim __ctrl As New TCAdmin.SDK.Web.UI.CheckBox
        Me.CheckBoxResellerAccess = __ctrl
        CType(__ctrl, System.Web.UI.WebControls.WebControl).SkinID = "CheckBox"
        CType(__ctrl, System.Web.UI.Control).ApplyStyleSheetSkin(Me.Page)
        CType(__ctrl, System.Web.UI.WebControls.CheckBox).Checked = true
        __ctrl.ID = "CheckBoxResellerAccess"
        CType(__ctrl, System.Web.UI.WebControls.CheckBox).Text = "Reseller access"
        CType(__ctrl, System.Web.UI.WebControls.WebControl).ToolTip = "Specify if the mod can installed/uninstalled by the reseller."
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlCheckBoxSubAdminAccess() As TCAdmin.SDK.Web.UI.CheckBox
        Dim __ctrl As New TCAdmin.SDK.Web.UI.CheckBox
        Me.CheckBoxSubAdminAccess = __ctrl
        CType(__ctrl, System.Web.UI.WebControls.WebControl).SkinID = "CheckBox"
        CType(__ctrl, System.Web.UI.Control).ApplyStyleSheetSkin(Me.Page)
        CType(__ctrl, System.Web.UI.WebControls.CheckBox).Checked = true
        __ctrl.ID = "CheckBoxSubAdminAccess"
        CType(__ctrl, System.Web.UI.WebControls.CheckBox).Text = "Subadmin access"
        CType(__ctrl, System.Web.UI.WebControls.WebControl).ToolTip = "Specify if the mod can installed/uninstalled by the subadmin."
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRecordInformation1() As Global.ASP.interface_base_usercontrols_recordinformation_ascx
        Dim __ctrl As New Global.ASP.interface_base_usercontrols_recordinformation_ascx
        Me.RecordInformation1 = __ctrl
        Me.RecordInformation1.InitializeAsUserControl(Page)
        __ctrl.ID = "RecordInformation1"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPanelInfoContainer() As TCAdmin.SDK.Web.UI.Panel
        Dim __ctrl As New TCAdmin.SDK.Web.UI.Panel
        Me.PanelInfoContainer = __ctrl
        CType(__ctrl, System.Web.UI.Control).ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "PanelInfoContainer"

        Dim __parser As System.Web.UI.IParserAccessor = __ctrl

        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(263, 279, True))

        Dim __ctrl1 As TCAdmin.SDK.Web.UI.Label = Me.__BuildControlLabelModName
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(ControlChars.CrLf & "                </td>" & ControlChars.CrLf & "                <td class=""FieldValue"">" & ControlChars.CrLf & "                    "))

        Dim __ctrl2 As TCAdmin.SDK.Web.UI.TextBox = Me.__BuildControlTextBoxModName
        __parser.AddParsedSubObject(__ctrl2)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(ControlChars.CrLf & "                    <div class=""Validator"">"))

        Dim __ctrl3 As TCAdmin.SDK.Web.UI.RequiredFieldValidator = Me.__BuildControlRequiredFieldValidatorModName
        __parser.AddParsedSubObject(__ctrl3)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("</div>" & ControlChars.CrLf & "                </td>" & ControlChars.CrLf & "            </tr>" & ControlChars.CrLf & "            <tr>" & ControlChars.CrLf & "                <td class=""FieldName"">" & ControlChars.CrLf & "                    "))

        Dim __ctrl4 As TCAdmin.SDK.Web.UI.Label = Me.__BuildControlLabelModGroup
        __parser.AddParsedSubObject(__ctrl4)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(ControlChars.CrLf & "                </td>" & ControlChars.CrLf & "                <td class=""FieldValue"">" & ControlChars.CrLf & "                    "))

        Dim __ctrl5 As TCAdmin.SDK.Web.UI.TextBox = Me.__BuildControlTextBoxModGroup
        __parser.AddParsedSubObject(__ctrl5)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(ControlChars.CrLf & "                </td>" & ControlChars.CrLf & "            </tr>" & ControlChars.CrLf & "            <tr>" & ControlChars.CrLf & "                <td class=""FieldName"" valign=""top"">" & ControlChars.CrLf & "                    "))

        Dim __ctrl6 As TCAdmin.SDK.Web.UI.Label = Me.__BuildControlLabelComments
        __parser.AddParsedSubObject(__ctrl6)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(ControlChars.CrLf & "                </td>" & ControlChars.CrLf & "                <td class=""FieldValue"">" & ControlChars.CrLf & "                    "))

        Dim __ctrl7 As TCAdmin.SDK.Web.UI.TextBox = Me.__BuildControlTextBoxComments
        __parser.AddParsedSubObject(__ctrl7)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(ControlChars.CrLf & "                </td>" & ControlChars.CrLf & "            </tr>" & ControlChars.CrLf & "            <tr>" & ControlChars.CrLf & "                <td class=""FieldName"" valign=""top"">" & ControlChars.CrLf & "                    "))

        Dim __ctrl8 As TCAdmin.SDK.Web.UI.Label = Me.__BuildControlLabelInstallMessage
        __parser.AddParsedSubObject(__ctrl8)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(ControlChars.CrLf & "                </td>" & ControlChars.CrLf & "                <td class=""FieldValue"">" & ControlChars.CrLf & "                    "))

        Dim __ctrl9 As TCAdmin.SDK.Web.UI.TextBox = Me.__BuildControlTextBoxInstallMessage
        __parser.AddParsedSubObject(__ctrl9)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(ControlChars.CrLf & "                </td>" & ControlChars.CrLf & "            </tr>" & ControlChars.CrLf & "            <tr>" & ControlChars.CrLf & "                <td class=""FieldName"">" & ControlChars.CrLf & "                    "))

        Dim __ctrl10 As TCAdmin.SDK.Web.UI.Label = Me.__BuildControlLabelHomePage
        __parser.AddParsedSubObject(__ctrl10)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(ControlChars.CrLf & "                </td>" & ControlChars.CrLf & "                <td class=""FieldValue"">" & ControlChars.CrLf & "                    "))

        Dim __ctrl11 As TCAdmin.SDK.Web.UI.TextBox = Me.__BuildControlTextBoxHomePage
        __parser.AddParsedSubObject(__ctrl11)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(ControlChars.CrLf & "                    <div class=""Validator"">"))

        Dim __ctrl12 As TCAdmin.SDK.Web.UI.RegularExpressionValidator = Me.__BuildControlRegularExpressionValidatorHomePage
        __parser.AddParsedSubObject(__ctrl12)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("</div>" & ControlChars.CrLf & "                </td>" & ControlChars.CrLf & "            </tr>" & ControlChars.CrLf & "            <tr>" & ControlChars.CrLf & "                <td class=""FieldName"">" & ControlChars.CrLf & "                    "))

        Dim __ctrl13 As TCAdmin.SDK.Web.UI.Label = Me.__BuildControlLabelHelp
        __parser.AddParsedSubObject(__ctrl13)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(ControlChars.CrLf & "                </td>" & ControlChars.CrLf & "                <td class=""FieldValue"">" & ControlChars.CrLf & "                    "))

        Dim __ctrl14 As TCAdmin.SDK.Web.UI.TextBox = Me.__BuildControlTextBoxHelp
        __parser.AddParsedSubObject(__ctrl14)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(ControlChars.CrLf & "                    <div class=""Validator"">"))

        Dim __ctrl15 As TCAdmin.SDK.Web.UI.RegularExpressionValidator = Me.__BuildControlRegularExpressionValidatorHelp
        __parser.AddParsedSubObject(__ctrl15)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("</div>" & ControlChars.CrLf & "                </td>" & ControlChars.CrLf & "            </tr>" & ControlChars.CrLf & "            <tr>" & ControlChars.CrLf & "                <td class=""FieldName"">" & ControlChars.CrLf & "                    "))

        Dim __ctrl16 As TCAdmin.SDK.Web.UI.Label = Me.__BuildControlLabelWinFile
        __parser.AddParsedSubObject(__ctrl16)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(ControlChars.CrLf & "                </td>" & ControlChars.CrLf & "                <td class=""FieldValue"">" & ControlChars.CrLf & "                    "))

        Dim __ctrl17 As TCAdmin.SDK.Web.UI.TextBox = Me.__BuildControlTextBoxWinFile
        __parser.AddParsedSubObject(__ctrl17)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(ControlChars.CrLf & "                </td>" & ControlChars.CrLf & "            </tr>" & ControlChars.CrLf & "            <tr>" & ControlChars.CrLf & "                <td class=""FieldName"">" & ControlChars.CrLf & "                    "))

        Dim __ctrl18 As TCAdmin.SDK.Web.UI.Label = Me.__BuildControlLabelLinFile
        __parser.AddParsedSubObject(__ctrl18)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(ControlChars.CrLf & "                </td>" & ControlChars.CrLf & "                <td class=""FieldValue"">" & ControlChars.CrLf & "                    "))

        Dim __ctrl19 As TCAdmin.SDK.Web.UI.TextBox = Me.__BuildControlTextBoxLinFile
        __parser.AddParsedSubObject(__ctrl19)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(ControlChars.CrLf & "                </td>" & ControlChars.CrLf & "            </tr>" & ControlChars.CrLf & "            <tr>" & ControlChars.CrLf & "                <td class=""FieldName"">" & ControlChars.CrLf & "                    "))

        Dim __ctrl20 As TCAdmin.SDK.Web.UI.Label = Me.__BuildControlLabelExtractPath
        __parser.AddParsedSubObject(__ctrl20)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(ControlChars.CrLf & "                </td>" & ControlChars.CrLf & "                <td class=""FieldValue"">" & ControlChars.CrLf & "                    "))

        Dim __ctrl21 As TCAdmin.SDK.Web.UI.TextBox = Me.__BuildControlTextBoxExtractPath
        __parser.AddParsedSubObject(__ctrl21)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(ControlChars.CrLf & "                </td>" & ControlChars.CrLf & "            </tr>" & ControlChars.CrLf & "            <tr>" & ControlChars.CrLf & "                <td class=""FieldName"">" & ControlChars.CrLf & "                    "))

        Dim __ctrl22 As TCAdmin.SDK.Web.UI.Label = Me.__BuildControlLabelCommandLine
        __parser.AddParsedSubObject(__ctrl22)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(ControlChars.CrLf & "                </td>" & ControlChars.CrLf & "                <td class=""FieldValue"">" & ControlChars.CrLf & "                    "))

        Dim __ctrl23 As TCAdmin.SDK.Web.UI.TextBox = Me.__BuildControlTextBoxCommandLine
        __parser.AddParsedSubObject(__ctrl23)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(ControlChars.CrLf & "                </td>" & ControlChars.CrLf & "            </tr>" & ControlChars.CrLf & "            <tr>" & ControlChars.CrLf & "                <td class=""FieldName Top"">" & ControlChars.CrLf & "                    "))

        Dim __ctrl24 As TCAdmin.SDK.Web.UI.Label = Me.__BuildControlLabelRequiredMods
        __parser.AddParsedSubObject(__ctrl24)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("</td>" & ControlChars.CrLf & "                <td class=""FieldValue Top"">" & ControlChars.CrLf & "                    "))

        Dim __ctrl25 As TCAdmin.SDK.Web.UI.ListBox = Me.__BuildControlListBoxRequiredMods
        __parser.AddParsedSubObject(__ctrl25)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(ControlChars.CrLf & "                </td>" & ControlChars.CrLf & "            </tr>" & ControlChars.CrLf & "            <tr>" & ControlChars.CrLf & "                <td class=""FieldName Top"">" & ControlChars.CrLf & "                    "))

        Dim __ctrl26 As TCAdmin.SDK.Web.UI.Label = Me.__BuildControlLabelIncompatibleMods
        __parser.AddParsedSubObject(__ctrl26)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("</td>" & ControlChars.CrLf & "                <td class=""FieldValue Top"">" & ControlChars.CrLf & "                    "))

        Dim __ctrl27 As TCAdmin.SDK.Web.UI.ListBox = Me.__BuildControlListBoxIncompatibleMods
        __parser.AddParsedSubObject(__ctrl27)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(ControlChars.CrLf & "                </td>" & ControlChars.CrLf & "            </tr>" & ControlChars.CrLf & "            <tr>" & ControlChars.CrLf & "                <td class=""FieldName Top"">" & ControlChars.CrLf & "                    "))

        Dim __ctrl28 As TCAdmin.SDK.Web.UI.Label = Me.__BuildControlLabelRequiredUpdates
        __parser.AddParsedSubObject(__ctrl28)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("</td>" & ControlChars.CrLf & "                <td class=""FieldValue Top"">" & ControlChars.CrLf & "                    "))

        Dim __ctrl29 As TCAdmin.SDK.Web.UI.ListBox = Me.__BuildControlListBoxRequiredUpdates
        __parser.AddParsedSubObject(__ctrl29)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(ControlChars.CrLf & "                </td>" & ControlChars.CrLf & "            </tr>" & ControlChars.CrLf & "            <tr>" & ControlChars.CrLf & "                <td class=""FieldName"">" & ControlChars.CrLf & "                    "))

        Dim __ctrl30 As TCAdmin.SDK.Web.UI.Label = Me.__BuildControlLabelInstallType
        __parser.AddParsedSubObject(__ctrl30)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(ControlChars.CrLf & "                </td>" & ControlChars.CrLf & "                <td class=""FieldValue"">" & ControlChars.CrLf & "                    "))

        Dim __ctrl31 As TCAdmin.SDK.Web.UI.RadioButton = Me.__BuildControlRadioButtonBoth
        __parser.AddParsedSubObject(__ctrl31)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(ControlChars.CrLf & "                    "))

        Dim __ctrl32 As TCAdmin.SDK.Web.UI.RadioButton = Me.__BuildControlRadioButtonDefaultValues
        __parser.AddParsedSubObject(__ctrl32)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(ControlChars.CrLf & "                    "))

        Dim __ctrl33 As TCAdmin.SDK.Web.UI.RadioButton = Me.__BuildControlRadioButtonConfigEditor
        __parser.AddParsedSubObject(__ctrl33)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(ControlChars.CrLf & "                    "))

        Dim __ctrl34 As TCAdmin.SDK.Web.UI.RadioButton = Me.__BuildControlRadioButtonSilent
        __parser.AddParsedSubObject(__ctrl34)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(ControlChars.CrLf & "                </td>" & ControlChars.CrLf & "            </tr>" & ControlChars.CrLf & "            <tr>" & ControlChars.CrLf & "                <td class=""FieldName""></td>" & ControlChars.CrLf & "                <td class=""FieldValue"">" & ControlChars.CrLf & "                    "))

        Dim __ctrl35 As TCAdmin.SDK.Web.UI.CheckBox = Me.__BuildControlCheckBoxInstalledByDefault
        __parser.AddParsedSubObject(__ctrl35)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(ControlChars.CrLf & "                </td>" & ControlChars.CrLf & "            </tr>" & ControlChars.CrLf & "            "))

        Dim __ctrl36 As System.Web.UI.HtmlControls.HtmlTableRow = Me.__BuildControlTRAskHostname
        __parser.AddParsedSubObject(__ctrl36)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(ControlChars.CrLf & "            "))

        Dim __ctrl37 As System.Web.UI.HtmlControls.HtmlTableRow = Me.__BuildControlTRAskPassword
        __parser.AddParsedSubObject(__ctrl37)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(ControlChars.CrLf & "            "))

        Dim __ctrl38 As System.Web.UI.HtmlControls.HtmlTableRow = Me.__BuildControlTRAskPrivatePassword
        __parser.AddParsedSubObject(__ctrl38)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(ControlChars.CrLf & "            <tr>" & ControlChars.CrLf & "                <td class=""FieldName""></td>" & ControlChars.CrLf & "                <td class=""FieldValue"">" & ControlChars.CrLf & "                    "))

        Dim __ctrl39 As TCAdmin.SDK.Web.UI.CheckBox = Me.__BuildControlCheckBoxUninstallable
        __parser.AddParsedSubObject(__ctrl39)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(ControlChars.CrLf & "                </td>" & ControlChars.CrLf & "            </tr>" & ControlChars.CrLf & "            <tr>" & ControlChars.CrLf & "                <td class=""FieldName""></td>" & ControlChars.CrLf & "                <td class=""FieldValue"">" & ControlChars.CrLf & "                    "))

        Dim __ctrl40 As TCAdmin.SDK.Web.UI.CheckBox = Me.__BuildControlCheckBoxDisableRestart
        __parser.AddParsedSubObject(__ctrl40)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(ControlChars.CrLf & "                </td>" & ControlChars.CrLf & "            </tr>" & ControlChars.CrLf & "            <tr>" & ControlChars.CrLf & "                <td class=""FieldName""></td>" & ControlChars.CrLf & "                <td class=""FieldValue"">" & ControlChars.CrLf & "                    "))

        Dim __ctrl41 As TCAdmin.SDK.Web.UI.CheckBox = Me.__BuildControlCheckBoxUserAccess
        __parser.AddParsedSubObject(__ctrl41)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(ControlChars.CrLf & "                </td>" & ControlChars.CrLf & "            </tr>" & ControlChars.CrLf & "            <tr>" & ControlChars.CrLf & "                <td class=""FieldName""></td>" & ControlChars.CrLf & "                <td class=""FieldValue"">" & ControlChars.CrLf & "                    "))

        Dim __ctrl42 As TCAdmin.SDK.Web.UI.CheckBox = Me.__BuildControlCheckBoxResellerAccess
        __parser.AddParsedSubObject(__ctrl42)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(ControlChars.CrLf & "                </td>" & ControlChars.CrLf & "            </tr>" & ControlChars.CrLf & "            <tr>" & ControlChars.CrLf & "                <td class=""FieldName""></td>" & ControlChars.CrLf & "                <td class=""FieldValue"">" & ControlChars.CrLf & "                    "))

        Dim __ctrl43 As TCAdmin.SDK.Web.UI.CheckBox = Me.__BuildControlCheckBoxSubAdminAccess
        __parser.AddParsedSubObject(__ctrl43)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(ControlChars.CrLf & "                </td>" & ControlChars.CrLf & "            </tr>" & ControlChars.CrLf & "            "))

        Dim __ctrl44 As Global.ASP.interface_base_usercontrols_recordinformation_ascx = Me.__BuildControlRecordInformation1
        __parser.AddParsedSubObject(__ctrl44)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(ControlChars.CrLf & "            <tr>" & ControlChars.CrLf & "                <td class=""TCAdmin_VerticalSpacer"" colspan=""2"">" & ControlChars.CrLf & "                </td>" & ControlChars.CrLf & "            </tr>" & ControlChars.CrLf & "        </table>" & ControlChars.CrLf & "    "))
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPageViewModInformation() As Telerik.Web.UI.RadPageView
        Dim __ctrl As New Telerik.Web.UI.RadPageView
        Me.PageViewModInformation = __ctrl
        CType(__ctrl, System.Web.UI.WebControls.WebControl).SkinID = "RadPageView"
        CType(__ctrl, System.Web.UI.Control).ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "PageViewModInformation"

        Dim __parser As System.Web.UI.IParserAccessor = __ctrl

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(ControlChars.CrLf & "    "))

        Dim __ctrl1 As TCAdmin.SDK.Web.UI.Panel = Me.__BuildControlPanelInfoContainer
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(ControlChars.CrLf & "    "))
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGridAddLines() As Global.ASP.interface_base_usercontrols_grid_grid_ascx
        Dim __ctrl As New Global.ASP.interface_base_usercontrols_grid_grid_ascx
        Me.GridAddLines = __ctrl
        Me.GridAddLines.InitializeAsUserControl(Page)
        __ctrl.ID = "GridAddLines"
        CType(__ctrl, Global.Web.Base.Grid).CanAddNew = true
        CType(__ctrl, Global.Web.Base.Grid).EnableCache = false
        CType(__ctrl, Global.Web.Base.Grid).EnableExport = false
        CType(__ctrl, Global.Web.Base.Grid).EnableFiltering = false
        CType(__ctrl, Global.Web.Base.Grid).EnableGridSettings = false
        CType(__ctrl, Global.Web.Base.Grid).EnablePaging = false
        CType(__ctrl, Global.Web.Base.Grid).ShowFooter = true
        CType(__ctrl, Global.Web.Base.Grid).ShowHeader = true
        CType(__ctrl, Global.Web.Base.Grid).EnableRefresh = false
        CType(__ctrl, Global.Web.Base.Grid).EnableSorting = false
        CType(__ctrl, Global.Web.Base.Grid).AlwaysShowMessage = false
        CType(__ctrl, Global.Web.Base.Grid).EnableMaxHeight = false
        CType(__ctrl, Global.Web.Base.Grid).EnableGrouping = false
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPageViewAddLines() As Telerik.Web.UI.RadPageView
        Dim __ctrl As New Telerik.Web.UI.RadPageView
        Me.PageViewAddLines = __ctrl
        CType(__ctrl, System.Web.UI.WebControls.WebControl).SkinID = "RadPageView"
        CType(__ctrl, System.Web.UI.Control).ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "PageViewAddLines"

        Dim __parser As System.Web.UI.IParserAccessor = __ctrl

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(ControlChars.CrLf & "        "))

        Dim __ctrl1 As Global.ASP.interface_base_usercontrols_grid_grid_ascx = Me.__BuildControlGridAddLines
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(ControlChars.CrLf & "    "))
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGridRemoveLines() As Global.ASP.interface_base_usercontrols_grid_grid_ascx
        Dim __ctrl As New Global.ASP.interface_base_usercontrols_grid_grid_ascx
        Me.GridRemoveLines = __ctrl
        Me.GridRemoveLines.InitializeAsUserControl(Page)
        __ctrl.ID = "GridRemoveLines"
        CType(__ctrl, Global.Web.Base.Grid).CanAddNew = true
        CType(__ctrl, Global.Web.Base.Grid).EnableCache = false
        CType(__ctrl, Global.Web.Base.Grid).EnableExport = false
        CType(__ctrl, Global.Web.Base.Grid).EnableFiltering = false
        CType(__ctrl, Global.Web.Base.Grid).EnableGridSettings = false
        CType(__ctrl, Global.Web.Base.Grid).EnablePaging = false
        CType(__ctrl, Global.Web.Base.Grid).ShowFooter = true
        CType(__ctrl, Global.Web.Base.Grid).ShowHeader = true
        CType(__ctrl, Global.Web.Base.Grid).EnableRefresh = false
        CType(__ctrl, Global.Web.Base.Grid).EnableSorting = false
        CType(__ctrl, Global.Web.Base.Grid).AlwaysShowMessage = false
        CType(__ctrl, Global.Web.Base.Grid).EnableMaxHeight = false
        CType(__ctrl, Global.Web.Base.Grid).EnableGrouping = false
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPageViewRemoveLines() As Telerik.Web.UI.RadPageView
        Dim __ctrl As New Telerik.Web.UI.RadPageView
        Me.PageViewRemoveLines = __ctrl
        CType(__ctrl, System.Web.UI.WebControls.WebControl).SkinID = "RadPageView"
        CType(__ctrl, System.Web.UI.Control).ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "PageViewRemoveLines"

        Dim __parser As System.Web.UI.IParserAccessor = __ctrl

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(ControlChars.CrLf & "        "))

        Dim __ctrl1 As Global.ASP.interface_base_usercontrols_grid_grid_ascx = Me.__BuildControlGridRemoveLines
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(ControlChars.CrLf & "    "))
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadMultiPageModDetails() As Telerik.Web.UI.RadMultiPage
        Dim __ctrl As New Telerik.Web.UI.RadMultiPage
        Me.RadMultiPageModDetails = __ctrl
        CType(__ctrl, Telerik.Web.UI.RadWebControl).SkinID = "RadMultiPage"
        CType(__ctrl, System.Web.UI.Control).ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "RadMultiPageModDetails"
        __ctrl.SelectedIndex = 0

        Dim __parser As System.Web.UI.IParserAccessor = __ctrl

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(ControlChars.CrLf & "    "))

        Dim __ctrl2 As Telerik.Web.UI.RadPageView = Me.__BuildControlPageViewModInformation
        __parser.AddParsedSubObject(__ctrl2)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(ControlChars.CrLf & "    "))

        Dim __ctrl3 As Telerik.Web.UI.RadPageView = Me.__BuildControlPageViewAddLines
        __parser.AddParsedSubObject(__ctrl3)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(ControlChars.CrLf & "    "))

        Dim __ctrl4 As Telerik.Web.UI.RadPageView = Me.__BuildControlPageViewRemoveLines
        __parser.AddParsedSubObject(__ctrl4)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(ControlChars.CrLf))
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPanelContainer() As TCAdmin.SDK.Web.UI.Panel
        Dim __ctrl As New TCAdmin.SDK.Web.UI.Panel
        Me.PanelContainer = __ctrl
        CType(__ctrl, System.Web.UI.WebControls.WebControl).SkinID = "Panel"
        CType(__ctrl, System.Web.UI.Control).ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "PanelContainer"
        __ctrl.IsHeaderContainer = true

        Dim __parser As System.Web.UI.IParserAccessor = __ctrl

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(ControlChars.CrLf & "<div>" & ControlChars.CrLf & "    "))

        Dim __ctrl1 As Telerik.Web.UI.RadTabStrip = Me.__BuildControlRadTabStripModDetails
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(ControlChars.CrLf & "    "))

        Dim __ctrl2 As Global.ASP.interface_base_usercontrols_tabtoolbar_ascx = Me.__BuildControlTabToolBar1
        __parser.AddParsedSubObject(__ctrl2)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(ControlChars.CrLf & "</div>" & ControlChars.CrLf & "<div style=""display:block;"">" & ControlChars.CrLf))

        Dim __ctrl5 As Telerik.Web.UI.RadMultiPage = Me.__BuildControlRadMultiPageModDetails
        __parser.AddParsedSubObject(__ctrl5)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(ControlChars.CrLf & "</div>" & ControlChars.CrLf))
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControlTree(__ctrl As Global.ASP.interface_gamehosting_usercontrols_gamemoddetails_ascx)
        Dim __parser As System.Web.UI.IParserAccessor = __ctrl

        Dim __ctrl1 As Telerik.Web.UI.RadAjaxManagerProxy = Me.__BuildControlRadAjaxManager1
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(ControlChars.CrLf & ControlChars.CrLf))
        Dim __ctrl4 As TCAdmin.SDK.Web.UI.Panel = Me.__BuildControlPanelContainer
        __parser.AddParsedSubObject(__ctrl4)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize()
        Me.SetStringResourcePointer(__stringResource, 0)
        Me.__BuildControlTree(Me)
    End Sub
End Class
End Namespace
