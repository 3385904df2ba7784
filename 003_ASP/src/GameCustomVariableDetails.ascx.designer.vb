Option Strict On
Option Explicit On


Namespace ASP
<Global.System.Runtime.CompilerServices.CompilerGlobalScope()>
Public Class interface_gamehosting_usercontrols_gamecustomvariabledetails_ascx
    Inherits Global.Web.GameHosting.GameCustomVariableDetails

    Private Shared __initialized As Boolean

    Private Shared __stringResource As Object

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Public Sub New()
        MyBase.New()
        Me.AppRelativeVirtualPath = "~/Interface/GameHosting/UserControls/GameCustomVariableDetails.ascx"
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
            Return CType(Me.Context.Profile,Global.System.Web.Profile.DefaultProfile)
        End Get
    End Property
    
    '''<summary>
    '''SupportAutoEvents property.
    '''</summary>
    '''<remarks>
    '''Auto-generated property.
    '''</remarks>
    Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
        Get
            Return false
        End Get
    End Property
    
    '''<summary>
    '''ApplicationInstance property.
    '''</summary>
    '''<remarks>
    '''Auto-generated property.
    '''</remarks>
    Protected Shadows ReadOnly Property ApplicationInstance() As Global.ASP.global_asax
        Get
            Return CType(Me.Context.ApplicationInstance,Global.ASP.global_asax)
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadAjaxManager1() As Global.Telerik.Web.UI.RadAjaxManagerProxy
        Dim __ctrl As Global.Telerik.Web.UI.RadAjaxManagerProxy = New Global.Telerik.Web.UI.RadAjaxManagerProxy()
        Me.RadAjaxManager1 = __ctrl
        __ctrl.ID = "RadAjaxManager1"
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTabCustomVariableInfo() As Global.Telerik.Web.UI.RadTab
        Dim __ctrl As Global.Telerik.Web.UI.RadTab = New Global.Telerik.Web.UI.RadTab()
        Me.TabCustomVariableInfo = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.Text = "Custom Variable"
        __ctrl.PageViewID = "PageViewCustomVariableInformation"
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("ID", "TabCustomVariableInfo")
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTabParameterOptions() As Global.Telerik.Web.UI.RadTab
        Dim __ctrl As Global.Telerik.Web.UI.RadTab = New Global.Telerik.Web.UI.RadTab()
        Me.TabParameterOptions = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.Text = "Variable Options"
        __ctrl.PageViewID = "PageViewParameterOptions"
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("ID", "TabParameterOptions")
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control2(ByVal __ctrl As Global.Telerik.Web.UI.RadTabCollection)
        Dim __ctrl1 As Global.Telerik.Web.UI.RadTab = Me.__BuildControlTabCustomVariableInfo()
        __ctrl.Add(__ctrl1)
        Dim __ctrl2 As Global.Telerik.Web.UI.RadTab = Me.__BuildControlTabParameterOptions()
        __ctrl.Add(__ctrl2)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadTabStripVariableDetails() As Global.Telerik.Web.UI.RadTabStrip
        Dim __ctrl As Global.Telerik.Web.UI.RadTabStrip = New Global.Telerik.Web.UI.RadTabStrip()
        Me.RadTabStripVariableDetails = __ctrl
        __ctrl.SkinID = "RadTabStrip"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "RadTabStripVariableDetails"
        __ctrl.MultiPageID = "RadMultiPageCustomVariableDetails"
        __ctrl.SelectedIndex = 0
        __ctrl.ValidationGroup = "Variable"
        Me.__BuildControl__control2(__ctrl.Tabs)
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTabToolBar1() As Global.ASP.interface_base_usercontrols_tabtoolbar_ascx
        Dim __ctrl As Global.ASP.interface_base_usercontrols_tabtoolbar_ascx = New Global.ASP.interface_base_usercontrols_tabtoolbar_ascx()
        Me.TabToolBar1 = CType(__ctrl, Global.Web.Base.TabToolBar)
        __ctrl.InitializeAsUserControl(Me.Page)
        __ctrl.ID = "TabToolBar1"
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelVariableName() As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Label = New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelVariableName = __ctrl
        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelVariableName"
        __ctrl.Text = "Variable Name:"
        __ctrl.EnableViewState = False
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTextBoxVariableName() As Global.TCAdmin.SDK.Web.UI.TextBox
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.TextBox = New Global.TCAdmin.SDK.Web.UI.TextBox()
        Me.TextBoxVariableName = __ctrl
        __ctrl.SkinID = "TextBox"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "TextBoxVariableName"
        __ctrl.MaxLength = 255
        __ctrl.ToolTip = "The unformatted name of the variable. You should not change the name if this variable is already in use."
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRequiredFieldValidatorVariableName() As Global.TCAdmin.SDK.Web.UI.RequiredFieldValidator
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.RequiredFieldValidator = New Global.TCAdmin.SDK.Web.UI.RequiredFieldValidator()
        Me.RequiredFieldValidatorVariableName = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "RequiredFieldValidatorVariableName"
        __ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.Dynamic
        __ctrl.ControlToValidate = "TextBoxVariableName"
        __ctrl.ValidationGroup = "Variable"
        __ctrl.ErrorMessage = "The variable's name is required."
        __ctrl.SetFocusOnError = True
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelDefaultValue() As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Label = New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelDefaultValue = __ctrl
        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelDefaultValue"
        __ctrl.EnableViewState = False
        __ctrl.Text = "Default Value:"
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTextBoxDefaultValue() As Global.TCAdmin.SDK.Web.UI.TextBox
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.TextBox = New Global.TCAdmin.SDK.Web.UI.TextBox()
        Me.TextBoxDefaultValue = __ctrl
        __ctrl.SkinID = "TextArea"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "TextBoxDefaultValue"
        __ctrl.TextMode = Global.System.Web.UI.WebControls.TextBoxMode.MultiLine
        __ctrl.ToolTip = "The default value for this variable. For example 'changeme'."
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlCheckBoxIsNumeric() As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.CheckBox = New Global.TCAdmin.SDK.Web.UI.CheckBox()
        Me.CheckBoxIsNumeric = __ctrl
        __ctrl.SkinID = "CheckBox"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "CheckBoxIsNumeric"
        __ctrl.Text = "Is numeric"
        __ctrl.ToolTip = "Indicates if the variable's value should be numeric."
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control4() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldName")
        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                        "))
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlCheckBoxPreserveValue() As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.CheckBox = New Global.TCAdmin.SDK.Web.UI.CheckBox()
        Me.CheckBoxPreserveValue = __ctrl
        __ctrl.SkinID = "CheckBox"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "CheckBoxPreserveValue"
        __ctrl.Text = "Preserve value"
        __ctrl.ToolTip = "Keeps the variable value when the service is reinstalled."
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control5() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldValue")
        Dim __ctrl1 As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                            "))
        __ctrl1 = Me.__BuildControlCheckBoxPreserveValue()
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                        "))
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control3(ByVal __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCellCollection)
        Dim __ctrl1 As Global.System.Web.UI.HtmlControls.HtmlTableCell = Me.__BuildControl__control4()
        __ctrl.Add(__ctrl1)
        Dim __ctrl2 As Global.System.Web.UI.HtmlControls.HtmlTableCell = Me.__BuildControl__control5()
        __ctrl.Add(__ctrl2)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTRPreserveValue() As Global.System.Web.UI.HtmlControls.HtmlTableRow
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableRow = New Global.System.Web.UI.HtmlControls.HtmlTableRow()
        Me.TRPreserveValue = __ctrl
        __ctrl.ID = "TRPreserveValue"
        Me.__BuildControl__control3(__ctrl.Cells)
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control7() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldName")
        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                        "))
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlCheckBoxMaxMemory() As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.CheckBox = New Global.TCAdmin.SDK.Web.UI.CheckBox()
        Me.CheckBoxMaxMemory = __ctrl
        __ctrl.SkinID = "CheckBox"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "CheckBoxMaxMemory"
        __ctrl.Text = "Max memory"
        __ctrl.ToolTip = "Use the value of this variable for the memory limit in live stats."
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control8() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldValue")
        Dim __ctrl1 As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                            "))
        __ctrl1 = Me.__BuildControlCheckBoxMaxMemory()
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                        "))
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control6(ByVal __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCellCollection)
        Dim __ctrl1 As Global.System.Web.UI.HtmlControls.HtmlTableCell = Me.__BuildControl__control7()
        __ctrl.Add(__ctrl1)
        Dim __ctrl2 As Global.System.Web.UI.HtmlControls.HtmlTableCell = Me.__BuildControl__control8()
        __ctrl.Add(__ctrl2)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTRMaxMemory() As Global.System.Web.UI.HtmlControls.HtmlTableRow
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableRow = New Global.System.Web.UI.HtmlControls.HtmlTableRow()
        Me.TRMaxMemory = __ctrl
        __ctrl.ID = "TRMaxMemory"
        Me.__BuildControl__control6(__ctrl.Cells)
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelViewOrder() As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Label = New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelViewOrder = __ctrl
        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelViewOrder"
        __ctrl.EnableViewState = False
        __ctrl.Text = "View Order:"
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlNumericTextBoxViewOrder() As Global.TCAdmin.SDK.Web.UI.NumericTextBox
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.NumericTextBox = New Global.TCAdmin.SDK.Web.UI.NumericTextBox()
        Me.NumericTextBoxViewOrder = __ctrl
        __ctrl.SkinID = "NumericTextBoxUInt"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "NumericTextBoxViewOrder"
        __ctrl.Value = New Global.System.Nullable(Of Double)(0R)
        __ctrl.ToolTip = "Set the order in which the variable is shown. Variables that have the same view order will be ordered by name."
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRecordInformation1() As Global.ASP.interface_base_usercontrols_recordinformation_ascx
        Dim __ctrl As Global.ASP.interface_base_usercontrols_recordinformation_ascx = New Global.ASP.interface_base_usercontrols_recordinformation_ascx()
        Me.RecordInformation1 = CType(__ctrl, Global.Web.Base.RecordInformation)
        __ctrl.InitializeAsUserControl(Me.Page)
        __ctrl.ID = "RecordInformation1"
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPanelVarInfo() As Global.TCAdmin.SDK.Web.UI.Panel
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Panel = New Global.TCAdmin.SDK.Web.UI.Panel()
        Me.PanelVarInfo = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "PanelVarInfo"
        Dim __ctrl1 As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl2 As Global.TCAdmin.SDK.Web.UI.TextBox
        Dim __ctrl3 As Global.TCAdmin.SDK.Web.UI.RequiredFieldValidator
        Dim __ctrl4 As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl5 As Global.TCAdmin.SDK.Web.UI.TextBox
        Dim __ctrl6 As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim __ctrl7 As Global.System.Web.UI.HtmlControls.HtmlTableRow
        Dim __ctrl8 As Global.System.Web.UI.HtmlControls.HtmlTableRow
        Dim __ctrl9 As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl10 As Global.TCAdmin.SDK.Web.UI.NumericTextBox
        Dim __ctrl11 As Global.ASP.interface_base_usercontrols_recordinformation_ascx
        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(3847, 343, True))
        __ctrl1 = Me.__BuildControlLabelVariableName()
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                        <td class=""FieldValue"">" & vbCrLf & "                            "))
        __ctrl2 = Me.__BuildControlTextBoxVariableName()
        __parser.AddParsedSubObject(__ctrl2)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                            <div class=""Validator"">"))
        __ctrl3 = Me.__BuildControlRequiredFieldValidatorVariableName()
        __parser.AddParsedSubObject(__ctrl3)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("</div>" & vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                    <tr>" & vbCrLf & "                        <td class=""FieldName Top"">" & vbCrLf & "                            "))
        __ctrl4 = Me.__BuildControlLabelDefaultValue()
        __parser.AddParsedSubObject(__ctrl4)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                        <td class=""FieldValue"">" & vbCrLf & "                            "))
        __ctrl5 = Me.__BuildControlTextBoxDefaultValue()
        __parser.AddParsedSubObject(__ctrl5)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                    <tr>" & vbCrLf & "                        <td class=""FieldName"">" & vbCrLf & "                        </td>" & vbCrLf & "                        <td class=""FieldValue"">" & vbCrLf & "                            "))
        __ctrl6 = Me.__BuildControlCheckBoxIsNumeric()
        __parser.AddParsedSubObject(__ctrl6)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                    "))
        __ctrl7 = Me.__BuildControlTRPreserveValue()
        __parser.AddParsedSubObject(__ctrl7)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                    "))
        __ctrl8 = Me.__BuildControlTRMaxMemory()
        __parser.AddParsedSubObject(__ctrl8)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                    <tr>" & vbCrLf & "                        <td class=""FieldName"">" & vbCrLf & "                            "))
        __ctrl9 = Me.__BuildControlLabelViewOrder()
        __parser.AddParsedSubObject(__ctrl9)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                        <td class=""FieldValue"">" & vbCrLf & "                            "))
        __ctrl10 = Me.__BuildControlNumericTextBoxViewOrder()
        __parser.AddParsedSubObject(__ctrl10)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                    "))
        __ctrl11 = Me.__BuildControlRecordInformation1()
        __parser.AddParsedSubObject(__ctrl11)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                    <tr>" & vbCrLf & "                        <td class=""TCAdmin_VerticalSpacer"" colspan=""2"">" & vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                </table>" & vbCrLf & "            "))
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPageViewCustomVariableInformation() As Global.Telerik.Web.UI.RadPageView
        Dim __ctrl As Global.Telerik.Web.UI.RadPageView = New Global.Telerik.Web.UI.RadPageView()
        Me.PageViewCustomVariableInformation = __ctrl
        __ctrl.SkinID = "RadPageView"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "PageViewCustomVariableInformation"
        __ctrl.Selected = True
        Dim __ctrl1 As Global.TCAdmin.SDK.Web.UI.Panel
        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "            "))
        __ctrl1 = Me.__BuildControlPanelVarInfo()
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        "))
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlCheckBoxCmdLineParameter() As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.CheckBox = New Global.TCAdmin.SDK.Web.UI.CheckBox()
        Me.CheckBoxCmdLineParameter = __ctrl
        __ctrl.SkinID = "CheckBox"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "CheckBoxCmdLineParameter"
        __ctrl.Text = "Commandline parameter"
        __ctrl.ToolTip = "Specify if this variable will act as a commandline parameter."
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlCheckBoxDisableSpace() As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.CheckBox = New Global.TCAdmin.SDK.Web.UI.CheckBox()
        Me.CheckBoxDisableSpace = __ctrl
        __ctrl.SkinID = "CheckBox"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "CheckBoxDisableSpace"
        __ctrl.Text = "Don't add space after commandline parameter"
        __ctrl.ToolTip = "Don't separate this command line parameter with a space."
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlCheckBoxScriptParameter() As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.CheckBox = New Global.TCAdmin.SDK.Web.UI.CheckBox()
        Me.CheckBoxScriptParameter = __ctrl
        __ctrl.SkinID = "CheckBox"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "CheckBoxScriptParameter"
        __ctrl.Text = "Script parameter"
        __ctrl.ToolTip = "Specify if this variable will act as a script parameter."
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlCheckBoxSaveScriptValue() As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.CheckBox = New Global.TCAdmin.SDK.Web.UI.CheckBox()
        Me.CheckBoxSaveScriptValue = __ctrl
        __ctrl.SkinID = "CheckBox"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "CheckBoxSaveScriptValue"
        __ctrl.Text = "Save script parameter value"
        __ctrl.ToolTip = "Specify if the value entered by the user is saved to the database after the script is executed."
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlCheckBoxAdminAccess() As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.CheckBox = New Global.TCAdmin.SDK.Web.UI.CheckBox()
        Me.CheckBoxAdminAccess = __ctrl
        __ctrl.SkinID = "CheckBox"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "CheckBoxAdminAccess"
        __ctrl.Text = "Admin access"
        __ctrl.ToolTip = "Specify if administrators are able to set the value of this variable when using the commandline builder/custom script. This allows you to edit parameters that the user can't edit (tickrate, minecraft ram, etc)"
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlCheckBoxSubAdminAccess() As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.CheckBox = New Global.TCAdmin.SDK.Web.UI.CheckBox()
        Me.CheckBoxSubAdminAccess = __ctrl
        __ctrl.SkinID = "CheckBox"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "CheckBoxSubAdminAccess"
        __ctrl.Text = "Sub admin access"
        __ctrl.ToolTip = "Specify if sub administrators are able to set the value of this variable when using the commandline builder/custom script."
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlCheckBoxResellerAccess() As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.CheckBox = New Global.TCAdmin.SDK.Web.UI.CheckBox()
        Me.CheckBoxResellerAccess = __ctrl
        __ctrl.SkinID = "CheckBox"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "CheckBoxResellerAccess"
        __ctrl.Text = "Reseller access"
        __ctrl.ToolTip = "Specify if the reseller is able to set the value of this variable when using the commandline builder/custom script."
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlCheckBoxUserAccess() As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.CheckBox = New Global.TCAdmin.SDK.Web.UI.CheckBox()
        Me.CheckBoxUserAccess = __ctrl
        __ctrl.SkinID = "CheckBox"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "CheckBoxUserAccess"
        __ctrl.Text = "User access"
        __ctrl.ToolTip = "Specify if the user is able to set the value of this variable when using the commandline builder/custom script."
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlCheckBoxServerOwnerAccess() As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.CheckBox = New Global.TCAdmin.SDK.Web.UI.CheckBox()
        Me.CheckBoxServerOwnerAccess = __ctrl
        __ctrl.SkinID = "CheckBox"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "CheckBoxServerOwnerAccess"
        __ctrl.Text = "Server owner access"
        __ctrl.ToolTip = "Specify if the owner of the server where the service is located is able to set the value of this variable when using the commandline builder/custom script."
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlCheckBoxRequired() As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.CheckBox = New Global.TCAdmin.SDK.Web.UI.CheckBox()
        Me.CheckBoxRequired = __ctrl
        __ctrl.SkinID = "CheckBox"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "CheckBoxRequired"
        __ctrl.Text = "Value is required"
        __ctrl.ToolTip = "Specify if the value is required."
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelRequiredMessage() As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Label = New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelRequiredMessage = __ctrl
        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelRequiredMessage"
        __ctrl.EnableViewState = False
        __ctrl.Text = "Required Message:"
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTextBoxRequiredMessage() As Global.TCAdmin.SDK.Web.UI.TextBox
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.TextBox = New Global.TCAdmin.SDK.Web.UI.TextBox()
        Me.TextBoxRequiredMessage = __ctrl
        __ctrl.SkinID = "TextBox"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "TextBoxRequiredMessage"
        __ctrl.MaxLength = 255
        __ctrl.ToolTip = "The message shown when the value is required and no value was entered."
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelItemType() As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Label = New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelItemType = __ctrl
        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelItemType"
        __ctrl.EnableViewState = False
        __ctrl.Text = "Item Type:"
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlDropDownListItemType() As Global.TCAdmin.SDK.Web.UI.DropDownList
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.DropDownList = New Global.TCAdmin.SDK.Web.UI.DropDownList()
        Me.DropDownListItemType = __ctrl
        __ctrl.SkinID = "DropDownList"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "DropDownListItemType"
        __ctrl.AutoPostBack = True
        __ctrl.EnumAssembly = "TCAdmin.SDK"
        __ctrl.EnumType = "TCAdmin.SDK.Resources.Objects.DynamicFormItemType"
        __ctrl.ToolTip = "Select the type of item you want to create."
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelParentVariable() As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Label = New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelParentVariable = __ctrl
        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelParentVariable"
        __ctrl.EnableViewState = False
        __ctrl.Text = "Parent Variable:"
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlDropDownListParentVariable() As Global.TCAdmin.SDK.Web.UI.DropDownList
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.DropDownList = New Global.TCAdmin.SDK.Web.UI.DropDownList()
        Me.DropDownListParentVariable = __ctrl
        __ctrl.SkinID = "DropDownList"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "DropDownListParentVariable"
        __ctrl.EnableViewState = True
        __ctrl.ToolTip = "This item's parent variable."
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelParentVariableValue() As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Label = New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelParentVariableValue = __ctrl
        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelParentVariableValue"
        __ctrl.EnableViewState = False
        __ctrl.Text = "Parent Value:"
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTextBoxParentVariableValue() As Global.TCAdmin.SDK.Web.UI.TextBox
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.TextBox = New Global.TCAdmin.SDK.Web.UI.TextBox()
        Me.TextBoxParentVariableValue = __ctrl
        __ctrl.SkinID = "TextArea"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "TextBoxParentVariableValue"
        __ctrl.MaxLength = 255
        __ctrl.TextMode = Global.System.Web.UI.WebControls.TextBoxMode.MultiLine
        __ctrl.ToolTip = "The value of the parent variable. This item will only be visible if the parent variable has this value."
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelItemLabel() As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Label = New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelItemLabel = __ctrl
        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelItemLabel"
        __ctrl.EnableViewState = False
        __ctrl.Text = "Label:"
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTextBoxLabel() As Global.TCAdmin.SDK.Web.UI.TextBox
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.TextBox = New Global.TCAdmin.SDK.Web.UI.TextBox()
        Me.TextBoxLabel = __ctrl
        __ctrl.SkinID = "TextBox"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "TextBoxLabel"
        __ctrl.MaxLength = 255
        __ctrl.ToolTip = "The text shown as a label for this item."
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelDescription() As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Label = New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelDescription = __ctrl
        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelDescription"
        __ctrl.EnableViewState = False
        __ctrl.Text = "Description:"
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTextBoxDescription() As Global.TCAdmin.SDK.Web.UI.TextBox
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.TextBox = New Global.TCAdmin.SDK.Web.UI.TextBox()
        Me.TextBoxDescription = __ctrl
        __ctrl.SkinID = "TextArea"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "TextBoxDescription"
        __ctrl.MaxLength = 255
        __ctrl.TextMode = Global.System.Web.UI.WebControls.TextBoxMode.MultiLine
        __ctrl.ToolTip = "The text that is shown to the user to describe this item. HTML is allowed."
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPlaceHolderItemConfig() As Global.TCAdmin.SDK.Web.UI.PlaceHolder
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.PlaceHolder = New Global.TCAdmin.SDK.Web.UI.PlaceHolder()
        Me.PlaceHolderItemConfig = __ctrl
        __ctrl.ID = "PlaceHolderItemConfig"
        __ctrl.EnableViewState = False
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelCustomCmdLineTemplate() As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Label = New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelCustomCmdLineTemplate = __ctrl
        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelCustomCmdLineTemplate"
        __ctrl.Text = "Parameter Template:"
        __ctrl.EnableViewState = False
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTextBoxCustomCmdLineTemplate() As Global.TCAdmin.SDK.Web.UI.TextBox
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.TextBox = New Global.TCAdmin.SDK.Web.UI.TextBox()
        Me.TextBoxCustomCmdLineTemplate = __ctrl
        __ctrl.SkinID = "TextBox"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "TextBoxCustomCmdLineTemplate"
        __ctrl.ToolTip = "The template used for this commandline parameter.<br/>Examples:<br/>+set fs_game ![CustomVariableName]<br/>+set fs_game $[DefaultVariableName]"
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlCheckBoxSkipIfNotSelected() As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.CheckBox = New Global.TCAdmin.SDK.Web.UI.CheckBox()
        Me.CheckBoxSkipIfNotSelected = __ctrl
        __ctrl.SkinID = "CheckBox"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "CheckBoxSkipIfNotSelected"
        __ctrl.Text = "Skip if not selected"
        __ctrl.ToolTip = "The variable value and template will be blank if the user doesn't select the command line parameter."
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelCmdLineViewOrder() As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Label = New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelCmdLineViewOrder = __ctrl
        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelCmdLineViewOrder"
        __ctrl.EnableViewState = False
        __ctrl.Text = "View Order:"
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlNumericTextBoxCmdLineViewOrder() As Global.TCAdmin.SDK.Web.UI.NumericTextBox
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.NumericTextBox = New Global.TCAdmin.SDK.Web.UI.NumericTextBox()
        Me.NumericTextBoxCmdLineViewOrder = __ctrl
        __ctrl.SkinID = "NumericTextBoxUInt"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "NumericTextBoxCmdLineViewOrder"
        __ctrl.Value = New Global.System.Nullable(Of Double)(0R)
        __ctrl.ToolTip = "Set the order in which the variable is shown. Variables that have the same view order will be ordered by name."
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPlaceHolderDefaultVariableConfig() As Global.TCAdmin.SDK.Web.UI.PlaceHolder
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.PlaceHolder = New Global.TCAdmin.SDK.Web.UI.PlaceHolder()
        Me.PlaceHolderDefaultVariableConfig = __ctrl
        __ctrl.ID = "PlaceHolderDefaultVariableConfig"
        Dim __ctrl1 As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl2 As Global.TCAdmin.SDK.Web.UI.NumericTextBox
        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                    <tr>" & vbCrLf & "                        <td class=""FieldName"">" & vbCrLf & "                            "))
        __ctrl1 = Me.__BuildControlLabelCmdLineViewOrder()
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                        <td class=""FieldValue"">" & vbCrLf & "                            "))
        __ctrl2 = Me.__BuildControlNumericTextBoxCmdLineViewOrder()
        __parser.AddParsedSubObject(__ctrl2)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf))
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPanelCmdLineOptions() As Global.TCAdmin.SDK.Web.UI.Panel
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Panel = New Global.TCAdmin.SDK.Web.UI.Panel()
        Me.PanelCmdLineOptions = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "PanelCmdLineOptions"
        Dim __ctrl1 As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim __ctrl2 As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim __ctrl3 As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim __ctrl4 As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim __ctrl5 As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim __ctrl6 As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim __ctrl7 As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim __ctrl8 As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim __ctrl9 As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim __ctrl10 As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim __ctrl11 As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl12 As Global.TCAdmin.SDK.Web.UI.TextBox
        Dim __ctrl13 As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl14 As Global.TCAdmin.SDK.Web.UI.DropDownList
        Dim __ctrl15 As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl16 As Global.TCAdmin.SDK.Web.UI.DropDownList
        Dim __ctrl17 As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl18 As Global.TCAdmin.SDK.Web.UI.TextBox
        Dim __ctrl19 As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl20 As Global.TCAdmin.SDK.Web.UI.TextBox
        Dim __ctrl21 As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl22 As Global.TCAdmin.SDK.Web.UI.TextBox
        Dim __ctrl23 As Global.TCAdmin.SDK.Web.UI.PlaceHolder
        Dim __ctrl24 As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl25 As Global.TCAdmin.SDK.Web.UI.TextBox
        Dim __ctrl26 As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim __ctrl27 As Global.TCAdmin.SDK.Web.UI.PlaceHolder
        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(4190, 423, True))
        __ctrl1 = Me.__BuildControlCheckBoxCmdLineParameter()
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                    <tr>" & vbCrLf & "                        <td class=""FieldName"">" & vbCrLf & "                        </td>" & vbCrLf & "                        <td class=""FieldValue"">" & vbCrLf & "                            "))
        __ctrl2 = Me.__BuildControlCheckBoxDisableSpace()
        __parser.AddParsedSubObject(__ctrl2)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                    <tr>" & vbCrLf & "                        <td class=""FieldName"">" & vbCrLf & "                        </td>" & vbCrLf & "                        <td class=""FieldValue"">" & vbCrLf & "                            "))
        __ctrl3 = Me.__BuildControlCheckBoxScriptParameter()
        __parser.AddParsedSubObject(__ctrl3)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                    <tr>" & vbCrLf & "                        <td class=""FieldName"">" & vbCrLf & "                        </td>" & vbCrLf & "                        <td class=""FieldValue"">" & vbCrLf & "                            "))
        __ctrl4 = Me.__BuildControlCheckBoxSaveScriptValue()
        __parser.AddParsedSubObject(__ctrl4)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                    <tr>" & vbCrLf & "                        <td class=""FieldName"">" & vbCrLf & "                        </td>" & vbCrLf & "                        <td class=""FieldValue"">" & vbCrLf & "                            "))
        __ctrl5 = Me.__BuildControlCheckBoxAdminAccess()
        __parser.AddParsedSubObject(__ctrl5)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                    <tr>" & vbCrLf & "                        <td class=""FieldName"">" & vbCrLf & "                        </td>" & vbCrLf & "                        <td class=""FieldValue"">" & vbCrLf & "                            "))
        __ctrl6 = Me.__BuildControlCheckBoxSubAdminAccess()
        __parser.AddParsedSubObject(__ctrl6)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                    <tr>" & vbCrLf & "                        <td class=""FieldName"">" & vbCrLf & "                        </td>" & vbCrLf & "                        <td class=""FieldValue"">" & vbCrLf & "                            "))
        __ctrl7 = Me.__BuildControlCheckBoxResellerAccess()
        __parser.AddParsedSubObject(__ctrl7)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                    <tr>" & vbCrLf & "                        <td class=""FieldName"">" & vbCrLf & "                        </td>" & vbCrLf & "                        <td class=""FieldValue"">" & vbCrLf & "                            "))
        __ctrl8 = Me.__BuildControlCheckBoxUserAccess()
        __parser.AddParsedSubObject(__ctrl8)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                    <tr>" & vbCrLf & "                        <td class=""FieldName"">" & vbCrLf & "                        </td>" & vbCrLf & "                        <td class=""FieldValue"">" & vbCrLf & "                            "))
        __ctrl9 = Me.__BuildControlCheckBoxServerOwnerAccess()
        __parser.AddParsedSubObject(__ctrl9)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                    <tr>" & vbCrLf & "                        <td class=""FieldName"">" & vbCrLf & "                        </td>" & vbCrLf & "                        <td class=""FieldValue"">" & vbCrLf & "                            "))
        __ctrl10 = Me.__BuildControlCheckBoxRequired()
        __parser.AddParsedSubObject(__ctrl10)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                    <tr>" & vbCrLf & "                        <td class=""FieldName"">" & vbCrLf & "                            "))
        __ctrl11 = Me.__BuildControlLabelRequiredMessage()
        __parser.AddParsedSubObject(__ctrl11)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                        <td class=""FieldValue"">" & vbCrLf & "                            "))
        __ctrl12 = Me.__BuildControlTextBoxRequiredMessage()
        __parser.AddParsedSubObject(__ctrl12)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                    <tr>" & vbCrLf & "                        <td class=""FieldName"">" & vbCrLf & "                            "))
        __ctrl13 = Me.__BuildControlLabelItemType()
        __parser.AddParsedSubObject(__ctrl13)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                        <td class=""FieldValue"">" & vbCrLf & "                            "))
        __ctrl14 = Me.__BuildControlDropDownListItemType()
        __parser.AddParsedSubObject(__ctrl14)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                    <tr>" & vbCrLf & "                        <td class=""FieldName"">" & vbCrLf & "                            "))
        __ctrl15 = Me.__BuildControlLabelParentVariable()
        __parser.AddParsedSubObject(__ctrl15)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                        <td class=""FieldValue"">" & vbCrLf & "                            "))
        __ctrl16 = Me.__BuildControlDropDownListParentVariable()
        __parser.AddParsedSubObject(__ctrl16)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                    <tr>" & vbCrLf & "                        <td class=""FieldName Top"">" & vbCrLf & "                            "))
        __ctrl17 = Me.__BuildControlLabelParentVariableValue()
        __parser.AddParsedSubObject(__ctrl17)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                        <td class=""FieldValue"">" & vbCrLf & "                            "))
        __ctrl18 = Me.__BuildControlTextBoxParentVariableValue()
        __parser.AddParsedSubObject(__ctrl18)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                    <tr>" & vbCrLf & "                        <td class=""FieldName"">" & vbCrLf & "                            "))
        __ctrl19 = Me.__BuildControlLabelItemLabel()
        __parser.AddParsedSubObject(__ctrl19)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                        <td class=""FieldValue"">" & vbCrLf & "                            "))
        __ctrl20 = Me.__BuildControlTextBoxLabel()
        __parser.AddParsedSubObject(__ctrl20)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                    <tr>" & vbCrLf & "                        <td class=""FieldName Top"">" & vbCrLf & "                            "))
        __ctrl21 = Me.__BuildControlLabelDescription()
        __parser.AddParsedSubObject(__ctrl21)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                        <td class=""FieldValue"">" & vbCrLf & "                            "))
        __ctrl22 = Me.__BuildControlTextBoxDescription()
        __parser.AddParsedSubObject(__ctrl22)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                    "))
        __ctrl23 = Me.__BuildControlPlaceHolderItemConfig()
        __parser.AddParsedSubObject(__ctrl23)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                    <tr>" & vbCrLf & "                        <td class=""FieldName"">" & vbCrLf & "                            "))
        __ctrl24 = Me.__BuildControlLabelCustomCmdLineTemplate()
        __parser.AddParsedSubObject(__ctrl24)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                        <td class=""FieldValue"">" & vbCrLf & "                            "))
        __ctrl25 = Me.__BuildControlTextBoxCustomCmdLineTemplate()
        __parser.AddParsedSubObject(__ctrl25)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                    <tr>" & vbCrLf & "                        <td class=""FieldName"">" & vbCrLf & "                        </td>" & vbCrLf & "                        <td class=""FieldValue"">" & vbCrLf & "                            "))
        __ctrl26 = Me.__BuildControlCheckBoxSkipIfNotSelected()
        __parser.AddParsedSubObject(__ctrl26)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf))
        __ctrl27 = Me.__BuildControlPlaceHolderDefaultVariableConfig()
        __parser.AddParsedSubObject(__ctrl27)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                    <tr>" & vbCrLf & "                        <td class=""TCAdmin_VerticalSpacer"" colspan=""2"">" & vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                </table>" & vbCrLf & "            "))
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPageViewParameterOptions() As Global.Telerik.Web.UI.RadPageView
        Dim __ctrl As Global.Telerik.Web.UI.RadPageView = New Global.Telerik.Web.UI.RadPageView()
        Me.PageViewParameterOptions = __ctrl
        __ctrl.SkinID = "RadPageView"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "PageViewParameterOptions"
        Dim __ctrl1 As Global.TCAdmin.SDK.Web.UI.Panel
        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "            "))
        __ctrl1 = Me.__BuildControlPanelCmdLineOptions()
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        "))
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadMultiPageCustomVariableDetails() As Global.Telerik.Web.UI.RadMultiPage
        Dim __ctrl As Global.Telerik.Web.UI.RadMultiPage = New Global.Telerik.Web.UI.RadMultiPage()
        Me.RadMultiPageCustomVariableDetails = __ctrl
        __ctrl.SkinID = "RadMultiPage"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "RadMultiPageCustomVariableDetails"
        __ctrl.SelectedIndex = 0
        Dim __ctrl1 As Global.Telerik.Web.UI.RadPageView
        Dim __ctrl2 As Global.Telerik.Web.UI.RadPageView
        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        "))
        __ctrl1 = Me.__BuildControlPageViewCustomVariableInformation()
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        "))
        __ctrl2 = Me.__BuildControlPageViewParameterOptions()
        __parser.AddParsedSubObject(__ctrl2)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "    "))
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPanelContainer() As Global.TCAdmin.SDK.Web.UI.Panel
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Panel = New Global.TCAdmin.SDK.Web.UI.Panel()
        Me.PanelContainer = __ctrl
        __ctrl.SkinID = "Panel"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "PanelContainer"
        __ctrl.IsHeaderContainer = True
        Dim __ctrl1 As Global.Telerik.Web.UI.RadTabStrip
        Dim __ctrl2 As Global.ASP.interface_base_usercontrols_tabtoolbar_ascx
        Dim __ctrl3 As Global.Telerik.Web.UI.RadMultiPage
        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "    <div>" & vbCrLf & "        "))
        __ctrl1 = Me.__BuildControlRadTabStripVariableDetails()
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        "))
        __ctrl2 = Me.__BuildControlTabToolBar1()
        __parser.AddParsedSubObject(__ctrl2)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "    </div>" & vbCrLf & "    "))
        __ctrl3 = Me.__BuildControlRadMultiPageCustomVariableDetails()
        __parser.AddParsedSubObject(__ctrl3)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf))
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControlTree(ByVal __ctrl As interface_gamehosting_usercontrols_gamecustomvariabledetails_ascx)
        Dim __ctrl1 As Global.Telerik.Web.UI.RadAjaxManagerProxy = Me.__BuildControlRadAjaxManager1()
        Dim __ctrl2 As Global.TCAdmin.SDK.Web.UI.Panel
        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf))
        __ctrl2 = Me.__BuildControlPanelContainer()
        __parser.AddParsedSubObject(__ctrl2)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf))
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize()
        Me.SetStringResourcePointer(__stringResource, 0)
        Me.__BuildControlTree(Me)
    End Sub
End Class
End Namespace
