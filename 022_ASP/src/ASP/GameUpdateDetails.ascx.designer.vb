Option Strict On
Option Explicit On
Imports TCAdmin.SDK.Web.UI
Imports Telerik.Web.UI

Namespace ASP

<System.Runtime.CompilerServices.CompilerGlobalScope()> _
Public Class interface_gamehosting_usercontrols_gameupdatedetails_ascx
    Inherits Global.Web.GameHosting.GameUpdateDetails

    Private Shared __initialized As Boolean
    Private Shared __stringResource As Object

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        Me.AppRelativeVirtualPath = "~/Interface/GameHosting/UserControls/GameUpdateDetails.ascx"
        If Not __initialized Then
            __stringResource = Me.ReadStringResource()
            __initialized = True
        End If
    End Sub

    Protected ReadOnly Property Profile() As System.Web.Profile.DefaultProfile
        Get
            Return CType(Me.Context.Profile, System.Web.Profile.DefaultProfile)
        End Get
    End Property

    Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
        Get
            Return False
        End Get
    End Property

    Protected ReadOnly Property ApplicationInstance() As global_asax
        Get
            Return CType(Me.Context.ApplicationInstance, global_asax)
        End Get
    End Property

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlRadAjaxManager1() As Global.Telerik.Web.UI.RadAjaxManagerProxy
        Dim __ctrl As New Global.Telerik.Web.UI.RadAjaxManagerProxy()
        RadAjaxManager1 = __ctrl
        __ctrl.ID = "RadAjaxManager1"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlTabUpdateInfo() As Global.Telerik.Web.UI.RadTab
        Dim __ctrl As New Global.Telerik.Web.UI.RadTab()
        TabUpdateInfo = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.Text = "General Information"
        __ctrl.PageViewID = "PageViewUpdateInformation"
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("ID", "TabUpdateInfo")
        __ctrl.Visible = False
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control2(ByVal __ctrl As Global.Telerik.Web.UI.RadTabCollection)
        Dim tab As Global.Telerik.Web.UI.RadTab = Me.__BuildControlTabUpdateInfo()
        __ctrl.Add(tab)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlRadTabStripUpdateDetails() As Global.Telerik.Web.UI.RadTabStrip
        Dim __ctrl As New Global.Telerik.Web.UI.RadTabStrip()
        RadTabStripUpdateDetails = __ctrl
        __ctrl.SkinID = "RadTabStrip"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "RadTabStripUpdateDetails"
        __ctrl.MultiPageID = "RadMultiPageUpdateDetails"
        __ctrl.SelectedIndex = 0
        __ctrl.ValidationGroup = "Update"
        Me.__BuildControl__control2(__ctrl.Tabs)
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlTabToolBar1() As interface_base_usercontrols_tabtoolbar_ascx
        Dim __ctrl As New interface_base_usercontrols_tabtoolbar_ascx()
        TabToolBar1 = __ctrl
        __ctrl.InitializeAsUserControl(Me.Page)
        __ctrl.ID = "TabToolBar1"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlLabelUpdateName() As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
        LabelUpdateName = __ctrl
        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelUpdateName"
        __ctrl.Text = "Name:"
        __ctrl.EnableViewState = False
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlTextBoxUpdateName() As Global.TCAdmin.SDK.Web.UI.TextBox
        Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.TextBox()
        TextBoxUpdateName = __ctrl
        __ctrl.SkinID = "TextBox"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "TextBoxUpdateName"
        __ctrl.MaxLength = 100
        __ctrl.DefaultFocus = True
        __ctrl.ToolTip = "This update's name."
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlRequiredFieldValidatorUpdateName() As Global.TCAdmin.SDK.Web.UI.RequiredFieldValidator
        Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.RequiredFieldValidator()
        RequiredFieldValidatorUpdateName = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "RequiredFieldValidatorUpdateName"
        __ctrl.Display = System.Web.UI.WebControls.ValidatorDisplay.Dynamic
        __ctrl.ControlToValidate = "TextBoxUpdateName"
        __ctrl.ValidationGroup = "Update"
        __ctrl.ErrorMessage = "The update name is required."
        __ctrl.SetFocusOnError = True
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlLabelUpdateGroup() As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
        LabelUpdateGroup = __ctrl
        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelUpdateGroup"
        __ctrl.Text = "Group Name:"
        __ctrl.EnableViewState = False
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlTextBoxUpdateGroup() As Global.TCAdmin.SDK.Web.UI.TextBox
        Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.TextBox()
        TextBoxUpdateGroup = __ctrl
        __ctrl.SkinID = "TextBox"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "TextBoxUpdateGroup"
        __ctrl.MaxLength = 100
        __ctrl.ToolTip = "If you want to group the updates, enter the name of the group."
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlLabelComments() As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
        LabelComments = __ctrl
        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelComments"
        __ctrl.EnableViewState = False
        __ctrl.Text = "Comments:"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlTextBoxComments() As Global.TCAdmin.SDK.Web.UI.TextBox
        Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.TextBox()
        TextBoxComments = __ctrl
        __ctrl.SkinID = "TextAreaWrap"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "TextBoxComments"
        __ctrl.TextMode = System.Web.UI.WebControls.TextBoxMode.MultiLine
        __ctrl.ToolTip = "Comments for this update."
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlLabelWinFile() As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
        LabelWinFile = __ctrl
        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelWinFile"
        __ctrl.Text = "Windows File or URL:"
        __ctrl.EnableViewState = False
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlTextBoxWinFile() As Global.TCAdmin.SDK.Web.UI.TextBox
        Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.TextBox()
        TextBoxWinFile = __ctrl
        __ctrl.SkinID = "TextBox"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "TextBoxWinFile"
        __ctrl.MaxLength = 255
        __ctrl.ToolTip = "The file that will be extracted for Windows game servers. If the update doesn't require a file set the value to none. If left blank, the update is not supported on Windows. The file should be placed in GameFiles\GameForlder\TCA.Updates\. To specify a different save name for the URL separate the save name with a space like this: http://downloadserer/file savename."
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlLabelLinFile() As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
        LabelLinFile = __ctrl
        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelLinFile"
        __ctrl.Text = "Linux File or URL:"
        __ctrl.EnableViewState = False
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlTextBoxLinFile() As Global.TCAdmin.SDK.Web.UI.TextBox
        Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.TextBox()
        TextBoxLinFile = __ctrl
        __ctrl.SkinID = "TextBox"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "TextBoxLinFile"
        __ctrl.MaxLength = 255
        __ctrl.ToolTip = "The file that will be extracted for Linux game servers. If the update doesn't require a file set the value to none. If left blank, the update is not supported on Linux. The file should be placed in GameFiles\GameForlder\TCA.Updates\. To specify a different save name for the URL separate the save name with a space like this: http://downloadserer/file savename."
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlLabelExtractPath() As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
        LabelExtractPath = __ctrl
        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelExtractPath"
        __ctrl.Text = "Extract Path:"
        __ctrl.EnableViewState = False
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlTextBoxExtractPath() As Global.TCAdmin.SDK.Web.UI.TextBox
        Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.TextBox()
        TextBoxExtractPath = __ctrl
        __ctrl.SkinID = "TextBox"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "TextBoxExtractPath"
        __ctrl.MaxLength = 255
        __ctrl.ToolTip = "The relative path where the file will be extracted."
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlCheckBoxInstalledByDefault() As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.CheckBox()
        CheckBoxInstalledByDefault = __ctrl
        __ctrl.SkinID = "CheckBox"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "CheckBoxInstalledByDefault"
        __ctrl.Text = "Installed by default"
        __ctrl.ToolTip = "Specify if the update is included in the default game installation. Only one update can have this option checked."
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlCheckBoxReinstallable() As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.CheckBox()
        CheckBoxReinstallable = __ctrl
        __ctrl.SkinID = "CheckBox"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "CheckBoxReinstallable"
        __ctrl.Text = "Reinstallable"
        __ctrl.ToolTip = "Specify if the update can be applied again even if it is already installed."
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlCheckBoxUserAccess() As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.CheckBox()
        CheckBoxUserAccess = __ctrl
        __ctrl.SkinID = "CheckBox"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.Checked = True
        __ctrl.ID = "CheckBoxUserAccess"
        __ctrl.Text = "User access"
        __ctrl.ToolTip = "Specify if the update can installed by the user."
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlCheckBoxResellerAccess() As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.CheckBox()
        CheckBoxResellerAccess = __ctrl
        __ctrl.SkinID = "CheckBox"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.Checked = True
        __ctrl.ID = "CheckBoxResellerAccess"
        __ctrl.Text = "Reseller access"
        __ctrl.ToolTip = "Specify if the update can installed by the reseller."
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlCheckBoxSubAdminAccess() As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.CheckBox()
        CheckBoxSubAdminAccess = __ctrl
        __ctrl.SkinID = "CheckBox"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.Checked = True
        __ctrl.ID = "CheckBoxSubAdminAccess"
        __ctrl.Text = "Subadmin access"
        __ctrl.ToolTip = "Specify if the update can installed by the subadmin."
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlLabelViewOrder() As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
        LabelViewOrder = __ctrl
        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelViewOrder"
        __ctrl.EnableViewState = False
        __ctrl.Text = "View Order:"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlNumericTextBoxViewOrder() As Global.TCAdmin.SDK.Web.UI.NumericTextBox
        Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.NumericTextBox()
        NumericTextBoxViewOrder = __ctrl
        __ctrl.SkinID = "NumericTextBoxUInt"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "NumericTextBoxViewOrder"
        __ctrl.Value = New Nullable(Of Double)(0.0R)
        __ctrl.ToolTip = "Set the order in which the update is shown. Updates that have the same view order will be ordered by name."
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlRecordInformation1() As interface_base_usercontrols_recordinformation_ascx
        Dim __ctrl As New interface_base_usercontrols_recordinformation_ascx()
        RecordInformation1 = __ctrl
        __ctrl.InitializeAsUserControl(Me.Page)
        __ctrl.ID = "RecordInformation1"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlPanelInfoContainer() As Global.TCAdmin.SDK.Web.UI.Panel
        Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.Panel()
        PanelInfoContainer = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "PanelInfoContainer"
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(2105, 279, True))
        Dim lblName As Global.TCAdmin.SDK.Web.UI.Label = Me.__BuildControlLabelUpdateName()
        __parser.AddParsedSubObject(lblName)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                </td>" & vbCrLf & "                <td class=""FieldValue"">" & vbCrLf & "                    "))
        Dim txtName As Global.TCAdmin.SDK.Web.UI.TextBox = Me.__BuildControlTextBoxUpdateName()
        __parser.AddParsedSubObject(txtName)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                    <div class=""Validator"">"))
        Dim valName As Global.TCAdmin.SDK.Web.UI.RequiredFieldValidator = Me.__BuildControlRequiredFieldValidatorUpdateName()
        __parser.AddParsedSubObject(valName)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("</div>" & vbCrLf & "                </td>" & vbCrLf & "            </tr>" & vbCrLf & "            <tr>" & vbCrLf & "                <td class=""FieldName"">" & vbCrLf & "                    "))
        Dim lblGroup As Global.TCAdmin.SDK.Web.UI.Label = Me.__BuildControlLabelUpdateGroup()
        __parser.AddParsedSubObject(lblGroup)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                </td>" & vbCrLf & "                <td class=""FieldValue"">" & vbCrLf & "                    "))
        Dim txtGroup As Global.TCAdmin.SDK.Web.UI.TextBox = Me.__BuildControlTextBoxUpdateGroup()
        __parser.AddParsedSubObject(txtGroup)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                </td>" & vbCrLf & "            </tr>" & vbCrLf & "            <tr>" & vbCrLf & "                <td class=""FieldName"" valign=""top"">" & vbCrLf & "                    "))
        Dim lblComments As Global.TCAdmin.SDK.Web.UI.Label = Me.__BuildControlLabelComments()
        __parser.AddParsedSubObject(lblComments)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                </td>" & vbCrLf & "                <td class=""FieldValue"">" & vbCrLf & "                    "))
        Dim txtComments As Global.TCAdmin.SDK.Web.UI.TextBox = Me.__BuildControlTextBoxComments()
        __parser.AddParsedSubObject(txtComments)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                </td>" & vbCrLf & "            </tr>" & vbCrLf & "            <tr>" & vbCrLf & "                <td class=""FieldName"">" & vbCrLf & "                    "))
        Dim lblWinFile As Global.TCAdmin.SDK.Web.UI.Label = Me.__BuildControlLabelWinFile()
        __parser.AddParsedSubObject(lblWinFile)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                </td>" & vbCrLf & "                <td class=""FieldValue"">" & vbCrLf & "                    "))
        Dim txtWinFile As Global.TCAdmin.SDK.Web.UI.TextBox = Me.__BuildControlTextBoxWinFile()
        __parser.AddParsedSubObject(txtWinFile)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                </td>" & vbCrLf & "            </tr>" & vbCrLf & "            <tr>" & vbCrLf & "                <td class=""FieldName"">" & vbCrLf & "                    "))
        Dim lblLinFile As Global.TCAdmin.SDK.Web.UI.Label = Me.__BuildControlLabelLinFile()
        __parser.AddParsedSubObject(lblLinFile)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                </td>" & vbCrLf & "                <td class=""FieldValue"">" & vbCrLf & "                    "))
        Dim txtLinFile As Global.TCAdmin.SDK.Web.UI.TextBox = Me.__BuildControlTextBoxLinFile()
        __parser.AddParsedSubObject(txtLinFile)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                </td>" & vbCrLf & "            </tr>" & vbCrLf & "            <tr>" & vbCrLf & "                <td class=""FieldName"">" & vbCrLf & "                    "))
        Dim lblExtractPath As Global.TCAdmin.SDK.Web.UI.Label = Me.__BuildControlLabelExtractPath()
        __parser.AddParsedSubObject(lblExtractPath)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                </td>" & vbCrLf & "                <td class=""FieldValue"">" & vbCrLf & "                    "))
        Dim txtExtractPath As Global.TCAdmin.SDK.Web.UI.TextBox = Me.__BuildControlTextBoxExtractPath()
        __parser.AddParsedSubObject(txtExtractPath)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                </td>" & vbCrLf & "            </tr>" & vbCrLf & "            <tr>" & vbCrLf & "                <td class=""FieldName""></td>" & vbCrLf & "                <td class=""FieldValue"">" & vbCrLf & "                    "))
        Dim chkInstalledByDefault As Global.TCAdmin.SDK.Web.UI.CheckBox = Me.__BuildControlCheckBoxInstalledByDefault()
        __parser.AddParsedSubObject(chkInstalledByDefault)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                </td>" & vbCrLf & "            </tr>" & vbCrLf & "            <tr>" & vbCrLf & "                <td class=""FieldName""></td>" & vbCrLf & "                <td class=""FieldValue"">" & vbCrLf & "                    "))
        Dim chkReinstallable As Global.TCAdmin.SDK.Web.UI.CheckBox = Me.__BuildControlCheckBoxReinstallable()
        __parser.AddParsedSubObject(chkReinstallable)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                </td>" & vbCrLf & "            </tr>" & vbCrLf & "            <tr>" & vbCrLf & "                <td class=""FieldName""></td>" & vbCrLf & "                <td class=""FieldValue"">" & vbCrLf & "                    "))
        Dim chkUserAccess As Global.TCAdmin.SDK.Web.UI.CheckBox = Me.__BuildControlCheckBoxUserAccess()
        __parser.AddParsedSubObject(chkUserAccess)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                </td>" & vbCrLf & "            </tr>" & vbCrLf & "            <tr>" & vbCrLf & "                <td class=""FieldName""></td>" & vbCrLf & "                <td class=""FieldValue"">" & vbCrLf & "                    "))
        Dim chkResellerAccess As Global.TCAdmin.SDK.Web.UI.CheckBox = Me.__BuildControlCheckBoxResellerAccess()
        __parser.AddParsedSubObject(chkResellerAccess)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                </td>" & vbCrLf & "            </tr>" & vbCrLf & "            <tr>" & vbCrLf & "                <td class=""FieldName""></td>" & vbCrLf & "                <td class=""FieldValue"">" & vbCrLf & "                    "))
        Dim chkSubAdminAccess As Global.TCAdmin.SDK.Web.UI.CheckBox = Me.__BuildControlCheckBoxSubAdminAccess()
        __parser.AddParsedSubObject(chkSubAdminAccess)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                </td>" & vbCrLf & "            </tr>" & vbCrLf & "            <tr>" & vbCrLf & "                <td class=""FieldName"">" & vbCrLf & "                    "))
        Dim lblViewOrder As Global.TCAdmin.SDK.Web.UI.Label = Me.__BuildControlLabelViewOrder()
        __parser.AddParsedSubObject(lblViewOrder)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                </td>" & vbCrLf & "                <td class=""FieldValue"">" & vbCrLf & "                    "))
        Dim numViewOrder As Global.TCAdmin.SDK.Web.UI.NumericTextBox = Me.__BuildControlNumericTextBoxViewOrder()
        __parser.AddParsedSubObject(numViewOrder)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                </td>" & vbCrLf & "            </tr>" & vbCrLf & "            "))
        Dim recordInfo As interface_base_usercontrols_recordinformation_ascx = Me.__BuildControlRecordInformation1()
        __parser.AddParsedSubObject(recordInfo)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "            <tr>" & vbCrLf & "                <td class=""TCAdmin_VerticalSpacer"" colspan=""2"">" & vbCrLf & "                </td>" & vbCrLf & "            </tr>" & vbCrLf & "        </table>" & vbCrLf & "    "))
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlPageViewUpdateInformation() As Global.Telerik.Web.UI.RadPageView
        Dim __ctrl As New Global.Telerik.Web.UI.RadPageView()
        PageViewUpdateInformation = __ctrl
        __ctrl.SkinID = "RadPageView"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "PageViewUpdateInformation"
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    "))
        Dim infoPanel As Global.TCAdmin.SDK.Web.UI.Panel = Me.__BuildControlPanelInfoContainer()
        __parser.AddParsedSubObject(infoPanel)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    "))
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlRadMultiPageUpdateDetails() As Global.Telerik.Web.UI.RadMultiPage
        Dim __ctrl As New Global.Telerik.Web.UI.RadMultiPage()
        RadMultiPageUpdateDetails = __ctrl
        __ctrl.SkinID = "RadMultiPage"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "RadMultiPageUpdateDetails"
        __ctrl.SelectedIndex = 0
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    "))
        Dim pageView As Global.Telerik.Web.UI.RadPageView = Me.__BuildControlPageViewUpdateInformation()
        __parser.AddParsedSubObject(pageView)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf))
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlPanelContainer() As Global.TCAdmin.SDK.Web.UI.Panel
        Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.Panel()
        PanelContainer = __ctrl
        __ctrl.SkinID = "Panel"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "PanelContainer"
        __ctrl.IsHeaderContainer = True
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "<div>" & vbCrLf & "    "))
        Dim tabStrip As Global.Telerik.Web.UI.RadTabStrip = Me.__BuildControlRadTabStripUpdateDetails()
        __parser.AddParsedSubObject(tabStrip)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    "))
        Dim toolBar As interface_base_usercontrols_tabtoolbar_ascx = Me.__BuildControlTabToolBar1()
        __parser.AddParsedSubObject(toolBar)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "</div>" & vbCrLf & "<div style=""display:block;"">" & vbCrLf))
        Dim multiPage As Global.Telerik.Web.UI.RadMultiPage = Me.__BuildControlRadMultiPageUpdateDetails()
        __parser.AddParsedSubObject(multiPage)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "</div>" & vbCrLf))
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControlTree(ByVal __ctrl As interface_gamehosting_usercontrols_gameupdatedetails_ascx)
        Dim ajaxProxy As Global.Telerik.Web.UI.RadAjaxManagerProxy = Me.__BuildControlRadAjaxManager1()
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(ajaxProxy)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & vbCrLf))
        Dim containerPanel As Global.TCAdmin.SDK.Web.UI.Panel = Me.__BuildControlPanelContainer()
        __parser.AddParsedSubObject(containerPanel)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize()
        Me.SetStringResourcePointer(__stringResource, 0)
        Me.__BuildControlTree(Me)
    End Sub
End Class
End Namespace
