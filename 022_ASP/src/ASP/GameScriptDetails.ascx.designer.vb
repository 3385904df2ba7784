Option Strict On
Option Explicit On

Imports TCAdmin.SDK.Web.UI
Imports Telerik.Web.UI
Imports System.Web.UI

Namespace ASP
<System.Runtime.CompilerServices.CompilerGlobalScope()>
Public Class interface_gamehosting_usercontrols_gamescriptdetails_ascx
    Inherits Global.Web.GameHosting.GameScriptDetails

    Private Shared __initialized As Boolean
    Private Shared __stringResource As Object

    <DebuggerNonUserCode()>
    Public Sub New()
        MyBase.New()
        Me.AppRelativeVirtualPath = "~/Interface/GameHosting/UserControls/GameScriptDetails.ascx"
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
    Protected ReadOnly Property Profile() As Global.System.Web.Profile.DefaultProfile
        Get
            Return CType(Me.Context.Profile, Global.System.Web.Profile.DefaultProfile)
        End Get
    End Property

    Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean 
        Get
            Return false
        End Get
    End Property

    Protected Overloads ReadOnly Property ApplicationInstance() As global_asax
        Get
            Return CType(Context.ApplicationInstance,global_asax)
        End Get
    End Property

    <DebuggerNonUserCode()>
    Private Function __BuildControlTabGameScript() As RadTab
        Dim ctrl As New RadTab()
        TabGameScript = ctrl
        ctrl.ApplyStyleSheetSkin(Me.Page)
        CType(ctrl, IAttributeAccessor).SetAttribute("ID", "TabGameScript")
        ctrl.Text = "Game Script"
        ctrl.PageViewID = "PageViewGameScript"
        ctrl.Visible = False
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control2(ByVal __ctrl As RadTabCollection)
        Dim tab As RadTab = __BuildControlTabGameScript()
        __ctrl.Add(tab)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlRadTabStripConfigFileDetails() As RadTabStrip
        Dim ctrl As New RadTabStrip()
        RadTabStripConfigFileDetails = ctrl
        ctrl.SkinID = "RadTabStrip"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "RadTabStripConfigFileDetails"
        ctrl.MultiPageID = "RadMultiPageGameScriptDetails"
        ctrl.SelectedIndex = 0
        __BuildControl__control2(ctrl.Tabs)
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlTabToolBar1() As interface_base_usercontrols_tabtoolbar_ascx
        Dim ctrl As New interface_base_usercontrols_tabtoolbar_ascx()
        TabToolBar1 = CType(ctrl, Global.Web.Base.TabToolBar)
        ctrl.InitializeAsUserControl(Me.Page)
        ctrl.ID = "TabToolBar1"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabelOperatngStem() As TCAdmin.SDK.Web.UI.Label
        Dim ctrl As New TCAdmin.SDK.Web.UI.Label()
        LabelOperatngStem = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelOperatngStem"
        ctrl.EnableViewState = False
        ctrl.Text = "Operating System:"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlDropDownOperatingSystem() As TCAdmin.SDK.Web.UI.DropDownList
        Dim ctrl As New TCAdmin.SDK.Web.UI.DropDownList()
        DropDownOperatingSystem = ctrl
        ctrl.SkinID = "DropDownList"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "DropDownOperatingSystem"
        ctrl.EnumAssembly = "TCAdmin.SDK"
        ctrl.EnumType = "TCAdmin.SDK.Resources.Objects.OperatingSystem"
        ctrl.ToolTip = "The operating system where this script can be executed."
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabelDescription() As TCAdmin.SDK.Web.UI.Label
        Dim ctrl As New TCAdmin.SDK.Web.UI.Label()
        LabelDescription = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelDescription"
        ctrl.EnableViewState = False
        ctrl.Text = "Description:"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlTextBoxDescription() As TCAdmin.SDK.Web.UI.TextBox
        Dim ctrl As New TCAdmin.SDK.Web.UI.TextBox()
        TextBoxDescription = ctrl
        ctrl.SkinID = "TextBox"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "TextBoxDescription"
        ctrl.DefaultFocus = True
        ctrl.MaxLength = 255
        ctrl.ToolTip = "The description that will be used to identify this script."
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRequiredFieldValidatorDescription() As TCAdmin.SDK.Web.UI.RequiredFieldValidator
        Dim ctrl As New TCAdmin.SDK.Web.UI.RequiredFieldValidator()
        RequiredFieldValidatorDescription = ctrl
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "RequiredFieldValidatorDescription"
        ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.Dynamic
        ctrl.ControlToValidate = "TextBoxDescription"
        ctrl.ValidationGroup = "Script"
        ctrl.ErrorMessage = "The script's description is required."
        ctrl.SetFocusOnError = True
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabelScriptEngine() As TCAdmin.SDK.Web.UI.Label
        Dim ctrl As New TCAdmin.SDK.Web.UI.Label()
        LabelScriptEngine = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelScriptEngine"
        ctrl.EnableViewState = False
        ctrl.Text = "Script Engine:"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlDropDownListScriptEngines() As TCAdmin.SDK.Web.UI.DropDownList
        Dim ctrl As New TCAdmin.SDK.Web.UI.DropDownList()
        DropDownListScriptEngines = ctrl
        ctrl.SkinID = "DropDownList"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "DropDownListScriptEngines"
        ctrl.DataTextField = "Name"
        ctrl.DataValueField = "ScriptEngineId"
        ctrl.ToolTip = "The type of script that you want to create."
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabelExecutionOrder() As TCAdmin.SDK.Web.UI.Label
        Dim ctrl As New TCAdmin.SDK.Web.UI.Label()
        LabelExecutionOrder = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelExecutionOrder"
        ctrl.EnableViewState = False
        ctrl.Text = "Order:"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlNumericTextBoxExecutionOrder() As TCAdmin.SDK.Web.UI.NumericTextBox
        Dim ctrl As New TCAdmin.SDK.Web.UI.NumericTextBox()
        NumericTextBoxExecutionOrder = ctrl
        ctrl.SkinID = "NumericTextBoxUInt"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "NumericTextBoxExecutionOrder"
        ctrl.Value = New Nullable(Of Double)(0.0R)
        ctrl.ToolTip = "Set the order in which the script will be executed."
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabelEvent() As TCAdmin.SDK.Web.UI.Label
        Dim ctrl As New TCAdmin.SDK.Web.UI.Label()
        LabelEvent = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelEvent"
        ctrl.EnableViewState = False
        ctrl.Text = "Event:"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlDropDownListServiceEvent() As TCAdmin.SDK.Web.UI.DropDownList
        Dim ctrl As New TCAdmin.SDK.Web.UI.DropDownList()
        DropDownListServiceEvent = ctrl
        ctrl.SkinID = "DropDownList"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "DropDownListServiceEvent"
        ctrl.EnumAssembly = "TCAdmin.GameHosting.SDK"
        ctrl.EnumType = "TCAdmin.GameHosting.SDK.Resources.Objects.ServiceEvent"
        ctrl.ToolTip = "The event when the script will  be executed."
        ctrl.AutoPostBack = True
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlCheckBoxIgnoreExecutionErrors() As TCAdmin.SDK.Web.UI.CheckBox
        Dim ctrl As New TCAdmin.SDK.Web.UI.CheckBox()
        CheckBoxIgnoreExecutionErrors = ctrl
        ctrl.SkinID = "CheckBox"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "CheckBoxIgnoreExecutionErrors"
        ctrl.Checked = True
        ctrl.Text = "Ignore execution errors"
        ctrl.ToolTip = "Specify if the process will continue if there is an error in the script. It is recommended to leave this option enabled unless the script is intended to cancel the process."
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlCheckboxAllowScheduling() As TCAdmin.SDK.Web.UI.CheckBox
        Dim ctrl As New TCAdmin.SDK.Web.UI.CheckBox()
        CheckboxAllowScheduling = ctrl
        ctrl.SkinID = "CheckBox"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "CheckboxAllowScheduling"
        ctrl.Text = "Allow scheduling"
        ctrl.ToolTip = "The execution of the script can be scheduled by the user. The game's 'Scheduled Script' feature permission is required."
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlCheckboxSubAdminAccess() As TCAdmin.SDK.Web.UI.CheckBox
        Dim ctrl As New TCAdmin.SDK.Web.UI.CheckBox()
        CheckboxSubAdminAccess = ctrl
        ctrl.SkinID = "CheckBox"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "CheckboxSubAdminAccess"
        ctrl.Text = "Sub admin access"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlCheckboxPromptVariables() As TCAdmin.SDK.Web.UI.CheckBox
        Dim ctrl As New TCAdmin.SDK.Web.UI.CheckBox()
        CheckboxPromptVariables = ctrl
        ctrl.SkinID = "CheckBox"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "CheckboxPromptVariables"
        ctrl.Text = "Prompt for variable values"
        ctrl.ToolTip = "Ask for variable values before executing the script. Only variables with 'Script parameter' checked will be prompted."
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlCheckboxResellerAccess() As TCAdmin.SDK.Web.UI.CheckBox
        Dim ctrl As New TCAdmin.SDK.Web.UI.CheckBox()
        CheckboxResellerAccess = ctrl
        ctrl.SkinID = "CheckBox"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "CheckboxResellerAccess"
        ctrl.Text = "Reseller access"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlCheckboxStopService() As TCAdmin.SDK.Web.UI.CheckBox
        Dim ctrl As New TCAdmin.SDK.Web.UI.CheckBox()
        CheckboxStopService = ctrl
        ctrl.SkinID = "CheckBox"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "CheckboxStopService"
        ctrl.Text = "Stop service before executing"
        ctrl.ToolTip = "Stop the service before executing the script. The service will be started after the script is executed."
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlCheckboxUserAccess() As TCAdmin.SDK.Web.UI.CheckBox
        Dim ctrl As New TCAdmin.SDK.Web.UI.CheckBox()
        CheckboxUserAccess = ctrl
        ctrl.SkinID = "CheckBox"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "CheckboxUserAccess"
        ctrl.Text = "User access"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabelName() As TCAdmin.SDK.Web.UI.Label
        Dim ctrl As New TCAdmin.SDK.Web.UI.Label()
        LabelName = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelName"
        ctrl.EnableViewState = False
        ctrl.Text = "Name:"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlTextBoxName() As TCAdmin.SDK.Web.UI.TextBox
        Dim ctrl As New TCAdmin.SDK.Web.UI.TextBox()
        TextBoxName = ctrl
        ctrl.SkinID = "TextBox"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "TextBoxName"
        ctrl.ToolTip = "The name of the custom action or icon."
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlCheckboxServerOwnerAccess() As TCAdmin.SDK.Web.UI.CheckBox
        Dim ctrl As New TCAdmin.SDK.Web.UI.CheckBox()
        CheckboxServerOwnerAccess = ctrl
        ctrl.SkinID = "CheckBox"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "CheckboxServerOwnerAccess"
        ctrl.Text = "Server owner access"
        ctrl.ToolTip = "If the user owns the server where the service is located he will be able to execute the script."
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabelImageUrl() As TCAdmin.SDK.Web.UI.Label
        Dim ctrl As New TCAdmin.SDK.Web.UI.Label()
        LabelImageUrl = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelImageUrl"
        ctrl.EnableViewState = False
        ctrl.Text = "Icon URL:"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlTextBoxImageUrl() As TCAdmin.SDK.Web.UI.TextBox
        Dim ctrl As New TCAdmin.SDK.Web.UI.TextBox()
        TextBoxImageUrl = ctrl
        ctrl.SkinID = "TextBox"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "TextBoxImageUrl"
        ctrl.ToolTip = "The url to the icon's image. The image's size should be 64x64 pixels. If the url is not specified the default icon will be used."
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRegularExpressionValidatorIconUrl() As TCAdmin.SDK.Web.UI.RegularExpressionValidator
        Dim ctrl As New TCAdmin.SDK.Web.UI.RegularExpressionValidator()
        RegularExpressionValidatorIconUrl = ctrl
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "RegularExpressionValidatorIconUrl"
        ctrl.ControlToValidate = "TextBoxImageUrl"
        ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.Dynamic
        ctrl.ValidationExpression = "(http:\/\/|https:\/\/|\/|~\/)(\w+:{0,1}\w*@)?(\S+)(:[0-9]+)?(\/|\/([\w#!:.?+=&%@!\-\/]))?"
        ctrl.ValidationGroup = "Script"
        ctrl.ErrorMessage = "The icon url is not valid."
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabelOutputFilters() As TCAdmin.SDK.Web.UI.Label
        Dim ctrl As New TCAdmin.SDK.Web.UI.Label()
        LabelOutputFilters = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelOutputFilters"
        ctrl.EnableViewState = False
        ctrl.Text = "Output Filters:"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlTextBoxOutputFilters() As TCAdmin.SDK.Web.UI.TextBox
        Dim ctrl As New TCAdmin.SDK.Web.UI.TextBox()
        TextBoxOutputFilters = ctrl
        ctrl.SkinID = "TextBox"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "TextBoxOutputFilters"
        ctrl.ToolTip = "Enter filters separated by ','. Lines containing the specified values will not be shown in the script's output."
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlPlaceHolderCustomIcon() As TCAdmin.SDK.Web.UI.PlaceHolder
        Dim ctrl As New TCAdmin.SDK.Web.UI.PlaceHolder()
        PlaceHolderCustomIcon = ctrl
        ctrl.ID = "PlaceHolderCustomIcon"
        ctrl.Visible = False
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    <tr>" & vbCrLf & "                        <td class=""FieldName"">" & vbCrLf & "                            "))
        parser.AddParsedSubObject(__BuildControlLabelImageUrl())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                        <td class=""FieldValue"">" & vbCrLf & "                            "))
        parser.AddParsedSubObject(__BuildControlTextBoxImageUrl())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            <div class=""Validator"">"))
        parser.AddParsedSubObject(__BuildControlRegularExpressionValidatorIconUrl())
        parser.AddParsedSubObject(New LiteralControl("</div></td>" & vbCrLf & vbCrLf & "                        <td class=""FieldName"">" & vbCrLf & "                            "))
        parser.AddParsedSubObject(__BuildControlLabelOutputFilters())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                        <td class=""FieldValue"">" & vbCrLf & "                            "))
        parser.AddParsedSubObject(__BuildControlTextBoxOutputFilters())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                    "))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlPlaceHolderCustomEvent() As TCAdmin.SDK.Web.UI.PlaceHolder
        Dim ctrl As New TCAdmin.SDK.Web.UI.PlaceHolder()
        PlaceHolderCustomEvent = ctrl
        ctrl.ID = "PlaceHolderCustomEvent"
        ctrl.Visible = False
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    <tr>" & vbCrLf & "                        <td class=""FieldName"">" & vbCrLf & "                        </td>" & vbCrLf & "                        <td class=""FieldValue"">" & vbCrLf & "                            "))
        parser.AddParsedSubObject(__BuildControlCheckboxAllowScheduling())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                        <td class=""FieldName"">" & vbCrLf & "                        </td>" & vbCrLf & "                        <td class=""FieldValue"">" & vbCrLf & "                            "))
        parser.AddParsedSubObject(__BuildControlCheckboxSubAdminAccess())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                    <tr>" & vbCrLf & "                        <td class=""FieldName"">" & vbCrLf & "                        </td>" & vbCrLf & "                        <td class=""FieldValue"">" & vbCrLf & "                            "))
        parser.AddParsedSubObject(__BuildControlCheckboxPromptVariables())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                        <td class=""FieldName"">" & vbCrLf & "                        </td>" & vbCrLf & "                        <td class=""FieldValue"">" & vbCrLf & "                            "))
        parser.AddParsedSubObject(__BuildControlCheckboxResellerAccess())
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(2384, 272, True))
        parser.AddParsedSubObject(__BuildControlCheckboxStopService())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                        <td class=""FieldName"">" & vbCrLf & "                        </td>" & vbCrLf & "                        <td class=""FieldValue"">" & vbCrLf & "                            "))
        parser.AddParsedSubObject(__BuildControlCheckboxUserAccess())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                    <tr>" & vbCrLf & "                        <td class=""FieldName"">" & vbCrLf & "                            "))
        parser.AddParsedSubObject(__BuildControlLabelName())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                        <td class=""FieldValue"">" & vbCrLf & "                            "))
        parser.AddParsedSubObject(__BuildControlTextBoxName())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                        <td class=""FieldName"">" & vbCrLf & "                        </td>" & vbCrLf & "                        <td class=""FieldValue"">" & vbCrLf & "                            "))
        parser.AddParsedSubObject(__BuildControlCheckboxServerOwnerAccess())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                    "))
        parser.AddParsedSubObject(__BuildControlPlaceHolderCustomIcon())
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlCheckBoxExecuteAsServiceUser() As TCAdmin.SDK.Web.UI.CheckBox
        Dim ctrl As New TCAdmin.SDK.Web.UI.CheckBox()
        CheckBoxExecuteAsServiceUser = ctrl
        ctrl.SkinID = "CheckBox"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "CheckBoxExecuteAsServiceUser"
        ctrl.Text = "Execute as the service's user"
        ctrl.ToolTip = "Execute the script as the user that runs the service. This only applied to batch/shell scripts."
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabelCustomPrompt() As TCAdmin.SDK.Web.UI.Label
        Dim ctrl As New TCAdmin.SDK.Web.UI.Label()
        LabelCustomPrompt = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelCustomPrompt"
        ctrl.EnableViewState = False
        ctrl.Text = "Custom Prompt:"
        ctrl.Visible = False
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlTextBoxCustomPrompt() As TCAdmin.SDK.Web.UI.TextBox
        Dim ctrl As New TCAdmin.SDK.Web.UI.TextBox()
        TextBoxCustomPrompt = ctrl
        ctrl.SkinID = "TextBox"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "TextBoxCustomPrompt"
        ctrl.ToolTip = "Custom message shown when the user clicks on the icon or action."
        ctrl.Visible = False
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlPanelHeader() As TCAdmin.SDK.Web.UI.Panel
        Dim ctrl As New TCAdmin.SDK.Web.UI.Panel()
        PanelHeader = ctrl
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "PanelHeader"
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        parser.AddParsedSubObject(__BuildControlRadTabStripConfigFileDetails())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        parser.AddParsedSubObject(__BuildControlTabToolBar1())
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(2656, 277, True))
        parser.AddParsedSubObject(__BuildControlLabelOperatngStem())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                    <td class=""FieldValue"">" & vbCrLf & "                        "))
        parser.AddParsedSubObject(__BuildControlDropDownOperatingSystem())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                    <td class=""FieldName"">" & vbCrLf & "                        "))
        parser.AddParsedSubObject(__BuildControlLabelDescription())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                    <td class=""FieldValue"">" & vbCrLf & "                        "))
        parser.AddParsedSubObject(__BuildControlTextBoxDescription())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        <div class=""Validator"">"))
        parser.AddParsedSubObject(__BuildControlRequiredFieldValidatorDescription())
        parser.AddParsedSubObject(New LiteralControl("</div>" & vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "                <tr>" & vbCrLf & "                    <td class=""FieldName"">" & vbCrLf & "                        "))
        parser.AddParsedSubObject(__BuildControlLabelScriptEngine())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                    <td class=""FieldValue"">" & vbCrLf & "                        "))
        parser.AddParsedSubObject(__BuildControlDropDownListScriptEngines())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                    <td class=""FieldName"">" & vbCrLf & "                        "))
        parser.AddParsedSubObject(__BuildControlLabelExecutionOrder())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                    <td class=""FieldValue"">" & vbCrLf & "                        "))
        parser.AddParsedSubObject(__BuildControlNumericTextBoxExecutionOrder())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "                <tr>" & vbCrLf & "                    <td class=""FieldName"">" & vbCrLf & "                        "))
        parser.AddParsedSubObject(__BuildControlLabelEvent())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                    <td class=""FieldValue"">" & vbCrLf & "                        "))
        parser.AddParsedSubObject(__BuildControlDropDownListServiceEvent())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                    <td class=""FieldName"">" & vbCrLf & "                    </td>" & vbCrLf & "                    <td class=""FieldValue"">" & vbCrLf & "                        "))
        parser.AddParsedSubObject(__BuildControlCheckBoxIgnoreExecutionErrors())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "                "))
        parser.AddParsedSubObject(__BuildControlPlaceHolderCustomEvent())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                <tr>" & vbCrLf & "                    <td class=""FieldName""></td>" & vbCrLf & "                    <td class=""FieldValue"">"))
        parser.AddParsedSubObject(__BuildControlCheckBoxExecuteAsServiceUser())
        parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                    <td class=""FieldName"">"))
        parser.AddParsedSubObject(__BuildControlLabelCustomPrompt())
        parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                    <td class=""FieldValue"">"))
        parser.AddParsedSubObject(__BuildControlTextBoxCustomPrompt())
        parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                </tr>" & vbCrLf & "                <tr>" & vbCrLf & "                    <td class=""TCAdmin_VerticalSpacer""></td>" & vbCrLf & "                </tr>" & vbCrLf & "            </table>" & vbCrLf & "        "))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlCodeEditor1() As TCAdmin.SDK.Web.UI.CodeEditor
        Dim ctrl As New TCAdmin.SDK.Web.UI.CodeEditor()
        CodeEditor1 = ctrl
        ctrl.SkinID = "CodeEditor"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "CodeEditor1"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlPageViewGameScript() As RadPageView
        Dim ctrl As New RadPageView()
        PageViewGameScript = ctrl
        ctrl.SkinID = "RadPageView"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "PageViewGameScript"
        ctrl.Selected = True
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                "))
        parser.AddParsedSubObject(__BuildControlCodeEditor1())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRadMultiPageGameScriptDetails() As RadMultiPage
        Dim ctrl As New RadMultiPage()
        RadMultiPageGameScriptDetails = ctrl
        ctrl.SkinID = "RadMultiPage"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "RadMultiPageGameScriptDetails"
        ctrl.SelectedIndex = 0
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
        parser.AddParsedSubObject(__BuildControlPageViewGameScript())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlPanelContainer() As TCAdmin.SDK.Web.UI.Panel
        Dim ctrl As New TCAdmin.SDK.Web.UI.Panel()
        PanelContainer = ctrl
        ctrl.SkinID = "Panel"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "PanelContainer"
        ctrl.IsHeaderContainer = True
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    <div>" & vbCrLf & "        "))
        parser.AddParsedSubObject(__BuildControlPanelHeader())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    </div>" & vbCrLf & "    <div style=""display:block;"">" & vbCrLf & "    "))
        parser.AddParsedSubObject(__BuildControlRadMultiPageGameScriptDetails())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "     </div>" & vbCrLf))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRadScriptBlock1() As RadScriptBlock
        Dim ctrl As New RadScriptBlock()
        RadScriptBlock1 = ctrl
        ctrl.ID = "RadScriptBlock1"
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControlTree(ByVal __ctrl As interface_gamehosting_usercontrols_gamescriptdetails_ascx)
        Dim container As TCAdmin.SDK.Web.UI.Panel = __BuildControlPanelContainer()
        Dim parser As IParserAccessor = __ctrl
        parser.AddParsedSubObject(container)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf))
        parser.AddParsedSubObject(__BuildControlRadScriptBlock1())
    End Sub

    <DebuggerNonUserCode()>
    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize()
        Me.SetStringResourcePointer(__stringResource, 0)
        __BuildControlTree(Me)
    End Sub
End Class
End Namespace
