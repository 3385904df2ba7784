Option Explicit On

Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls

Namespace ASP
<System.Runtime.CompilerServices.CompilerGlobalScope()>
Public Class interface_gamehosting_usercontrols_serviceactions_ascx
    Inherits Global.Web.GameHosting.ServiceActions

    <DebuggerNonUserCode()>
    Public Sub New()
        MyBase.New()
        Me.AppRelativeVirtualPath = "~/Interface/GameHosting/UserControls/ServiceActions.ascx"
    End Sub

    '''<summary>
    '''Profile property.
    '''</summary>
    Protected ReadOnly Property Profile() As System.Web.Profile.DefaultProfile
        Get
            Return CType(Me.Context.Profile,System.Web.Profile.DefaultProfile)
        End Get
    End Property

    '''<summary>
    '''SupportAutoEvents property.
    '''</summary>
    Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
        Get
            Return false
        End Get
    End Property

    '''<summary>
    '''ApplicationInstance property.
    '''</summary>
    Protected ReadOnly Property ApplicationInstance() As global_asax
        Get
            Return CType(Me.Context.ApplicationInstance,global_asax)
        End Get
    End Property


    <DebuggerNonUserCode()>
    Private Function __BuildControlLabelSendEmail() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
        LabelSendEmail = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelSendEmail"
        ctrl.Text = "Send Email:"
        ctrl.EnableViewState = False
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlDropDownListEmailTemplates() As Global.TCAdmin.SDK.Web.UI.DropDownList
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.DropDownList()
        DropDownListEmailTemplates = ctrl
        ctrl.SkinID = "DropDownList"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "DropDownListEmailTemplates"
        ctrl.DataTextField = "Name"
        ctrl.DataValueField = "UniqueKeyValue"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLinkButtonSendEmail() As Global.TCAdmin.SDK.Web.UI.LinkButton
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.LinkButton()
        LinkButtonSendEmail = ctrl
        ctrl.SkinID = "LinkButton"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LinkButtonSendEmail"
        ctrl.Text = "[ Send ]"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlPlaceHolderSendEmail() As Global.TCAdmin.SDK.Web.UI.PlaceHolder
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.PlaceHolder()
        PlaceHolderSendEmail = ctrl
        ctrl.ID = "PlaceHolderSendEmail"
        ctrl.RequiredPermissions = "({07405876-e8c2-4b24-a774-4ef57f596384,-1,24})({07405876-e8c2-4b24-a774-4ef57f596384,13,0})"
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        <tr>" & vbCrLf & "            <td class=""FieldValue"">"))
        parser.AddParsedSubObject(Me.__BuildControlLabelSendEmail())
        parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "            <td class=""FieldValue"">"))
        parser.AddParsedSubObject(Me.__BuildControlDropDownListEmailTemplates())
        parser.AddParsedSubObject(New LiteralControl("&nbsp;"))
        parser.AddParsedSubObject(Me.__BuildControlLinkButtonSendEmail())
        parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "        </tr>" & vbCrLf & "        <tr>" & vbCrLf & "            <td class=""TCAdmin_VerticalSpacer"" colspan=""2""></td>" & vbCrLf & "        </tr>" & vbCrLf & "    "))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLinkButtonSuspendService() As Global.TCAdmin.SDK.Web.UI.LinkButton
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.LinkButton()
        LinkButtonSuspendService = ctrl
        ctrl.SkinID = "LinkButton"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LinkButtonSuspendService"
        ctrl.Text = "[ Suspend ]"
        ctrl.ConfirmMessage = "Are you sure you want to suspend this service?"
        ctrl.EnableViewState = False
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1() As HtmlTableCell
        Dim ctrl As New HtmlTableCell("td")
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "FieldValue")
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(Me.__BuildControlLinkButtonSuspendService())
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabelSuspendDescription() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
        LabelSuspendDescription = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelSuspendDescription"
        ctrl.Text = "Suspend this service."
        ctrl.EnableViewState = False
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control2() As HtmlTableCell
        Dim ctrl As New HtmlTableCell("td")
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "FieldValue")
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(Me.__BuildControlLabelSuspendDescription())
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlTRSuspendService() As HtmlTableRow
        Dim ctrl As New HtmlTableRow()
        TRSuspendService = ctrl
        ctrl.ID = "TRSuspendService"
        ctrl.Cells.Add(Me.__BuildControl__control1())
        ctrl.Cells.Add(Me.__BuildControl__control2())
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control3() As HtmlTableCell
        Dim ctrl As New HtmlTableCell("td")
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "TCAdmin_VerticalSpacer")
        ctrl.ColSpan = 2
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlTRBelowSuspendService() As HtmlTableRow
        Dim ctrl As New HtmlTableRow()
        TRBelowSuspendService = ctrl
        ctrl.ID = "TRBelowSuspendService"
        ctrl.Cells.Add(Me.__BuildControl__control3())
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLinkButtonEnableService() As Global.TCAdmin.SDK.Web.UI.LinkButton
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.LinkButton()
        LinkButtonEnableService = ctrl
        ctrl.SkinID = "LinkButton"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LinkButtonEnableService"
        ctrl.Text = "[ Enable ]"
        ctrl.ConfirmMessage = "Are you sure you want to enable this service?"
        ctrl.EnableViewState = False
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control4() As HtmlTableCell
        Dim ctrl As New HtmlTableCell("td")
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "FieldValue")
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(Me.__BuildControlLinkButtonEnableService())
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabelEnableDescription() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
        LabelEnableDescription = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelEnableDescription"
        ctrl.EnableViewState = False
        ctrl.Text = "Enable this service."
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control5() As HtmlTableCell
        Dim ctrl As New HtmlTableCell("td")
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "FieldValue")
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(Me.__BuildControlLabelEnableDescription())
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlTREnableService() As HtmlTableRow
        Dim ctrl As New HtmlTableRow()
        TREnableService = ctrl
        ctrl.ID = "TREnableService"
        ctrl.Cells.Add(Me.__BuildControl__control4())
        ctrl.Cells.Add(Me.__BuildControl__control5())
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control6() As HtmlTableCell
        Dim ctrl As New HtmlTableCell("td")
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "TCAdmin_VerticalSpacer")
        ctrl.ColSpan = 2
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlTRBelowEnableService() As HtmlTableRow
        Dim ctrl As New HtmlTableRow()
        TRBelowEnableService = ctrl
        ctrl.ID = "TRBelowEnableService"
        ctrl.Cells.Add(Me.__BuildControl__control6())
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlPlaceHolderSuspendEnable() As Global.TCAdmin.SDK.Web.UI.PlaceHolder
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.PlaceHolder()
        PlaceHolderSuspendEnable = ctrl
        ctrl.ID = "PlaceHolderSuspendEnable"
        ctrl.RequiredPermissions = "({07405876-e8c2-4b24-a774-4ef57f596384,0,0})({d3b2aa93-7e2b-4e0d-8080-67d14b2fa8a9,3,0,128})({d3b2aa93-7e2b-4e0d-8080-67d14b2fa8a9,11,16,1})({d3b2aa93-7e2b-4e0d-8080-67d14b2fa8a9,20,16,2})({d3b2aa93-7e2b-4e0d-8080-67d14b2fa8a9,11,32,129})({d3b2aa93-7e2b-4e0d-8080-67d14b2fa8a9,20,32,130})({d3b2aa93-7e2b-4e0d-8080-67d14b2fa8a9,11,32,2049})({d3b2aa93-7e2b-4e0d-8080-67d14b2fa8a9,20,32,2050})({d3b2aa93-7e2b-4e0d-8080-67d14b2fa8a9,3,0,1026})({d3b2aa93-7e2b-4e0d-8080-67d14b2fa8a9,3,0,1025})"
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        parser.AddParsedSubObject(Me.__BuildControlTRSuspendService())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        parser.AddParsedSubObject(Me.__BuildControlTRBelowSuspendService())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        parser.AddParsedSubObject(Me.__BuildControlTREnableService())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        parser.AddParsedSubObject(Me.__BuildControlTRBelowEnableService())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLinkButtonAdvancedSettings() As Global.TCAdmin.SDK.Web.UI.LinkButton
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.LinkButton()
        LinkButtonAdvancedSettings = ctrl
        ctrl.SkinID = "LinkButton"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LinkButtonAdvancedSettings"
        ctrl.EnableViewState = False
        ctrl.Text = "[ Advanced Settings ]"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabelAdvancedSettings() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
        LabelAdvancedSettings = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelAdvancedSettings"
        ctrl.EnableViewState = False
        ctrl.Text = "Change advanced settings for this service."
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabelStartup() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
        LabelStartup = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelStartup"
        ctrl.EnableViewState = False
        ctrl.Text = "Startup:"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlDropDownListServiceStartup() As Global.TCAdmin.SDK.Web.UI.DropDownList
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.DropDownList()
        DropDownListServiceStartup = ctrl
        ctrl.SkinID = "DropDownList"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "DropDownListServiceStartup"
        ctrl.EnumType = "TCAdmin.SDK.Resources.Objects.ServiceStartup"
        ctrl.EnumAssembly = "TCAdmin.SDK"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabelPriority() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
        LabelPriority = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelPriority"
        ctrl.EnableViewState = False
        ctrl.Text = "Priority:"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlDropDownListServicePriority() As Global.TCAdmin.SDK.Web.UI.DropDownList
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.DropDownList()
        DropDownListServicePriority = ctrl
        ctrl.SkinID = "DropDownList"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "DropDownListServicePriority"
        ctrl.EnumType = "TCAdmin.SDK.Resources.Objects.ProcessPriorityClass"
        ctrl.EnumAssembly = "TCAdmin.SDK"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabelAffinity() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
        LabelAffinity = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelAffinity"
        ctrl.EnableViewState = False
        ctrl.Text = "Affinity:"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control7() As HtmlTableCell
        Dim ctrl As New HtmlTableCell("td")
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "FieldName")
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
        parser.AddParsedSubObject(Me.__BuildControlLabelAffinity())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlServiceAffinity() As interface_base_usercontrols_objectselection_serviceaffinity_ascx
        Dim ctrl As New interface_base_usercontrols_objectselection_serviceaffinity_ascx()
        ServiceAffinity = ctrl
        ctrl.InitializeAsUserControl(Me.Page)
        ctrl.ID = "ServiceAffinity"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control8() As HtmlTableCell
        Dim ctrl As New HtmlTableCell("td")
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "FieldValue")
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
        parser.AddParsedSubObject(Me.__BuildControlServiceAffinity())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlTRAffinity() As HtmlTableRow
        Dim ctrl As New HtmlTableRow()
        TRAffinity = ctrl
        ctrl.ID = "TRAffinity"
        ctrl.Cells.Add(Me.__BuildControl__control7())
        ctrl.Cells.Add(Me.__BuildControl__control8())
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlButtonChangeAdvancedSettings() As Global.TCAdmin.SDK.Web.UI.Button
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Button()
        ButtonChangeAdvancedSettings = ctrl
        ctrl.SkinID = "OKButton"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "ButtonChangeAdvancedSettings"
        ctrl.Text = "Change"
        ctrl.ConfirmMessage = "Are you sure you want save these settings?"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlPanelAdvancedSettings() As Global.TCAdmin.SDK.Web.UI.Panel
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Panel()
        PanelAdvancedSettings = ctrl
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "PanelAdvancedSettings"
        ctrl.Visible = False
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    <table class='FormFields TCAdmin_FormFields' width='100%'>" & vbCrLf & "                        <tr>" & vbCrLf & "                            <td class=""FieldName"">" & vbCrLf & "                                "))
        parser.AddParsedSubObject(Me.__BuildControlLabelStartup())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                            <td class=""FieldValue"">" & vbCrLf & "                                "))
        parser.AddParsedSubObject(Me.__BuildControlDropDownListServiceStartup())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                        </tr>" & vbCrLf & "                        <tr>" & vbCrLf & "                            <td class=""FieldName"">" & vbCrLf & "                                "))
        parser.AddParsedSubObject(Me.__BuildControlLabelPriority())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                            <td class=""FieldValue"">" & vbCrLf & "                                "))
        parser.AddParsedSubObject(Me.__BuildControlDropDownListServicePriority())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                        </tr>" & vbCrLf & "                        "))
        parser.AddParsedSubObject(Me.__BuildControlTRAffinity())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        <tr>" & vbCrLf & "                            <td class=""FieldValue"" colspan=""2"">" & vbCrLf & "                                "))
        parser.AddParsedSubObject(Me.__BuildControlButtonChangeAdvancedSettings())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                        </tr>" & vbCrLf & "                    </table>" & vbCrLf & "                "))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlPlaceHolderAdvancedSettings() As Global.TCAdmin.SDK.Web.UI.PlaceHolder
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.PlaceHolder()
        PlaceHolderAdvancedSettings = ctrl
        ctrl.ID = "PlaceHolderAdvancedSettings"
        ctrl.RequiredPermissions = "({d3b2aa93-7e2b-4e0d-8080-67d14b2fa8a9,-1,8})({d3b2aa93-7e2b-4e0d-8080-67d14b2fa8a9,15,16,1})({d3b2aa93-7e2b-4e0d-8080-67d14b2fa8a9,17,16,2})({d3b2aa93-7e2b-4e0d-8080-67d14b2fa8a9,-1,64,1024})"
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        <tr>" & vbCrLf & "            <td class=""FieldValue Top"">" & vbCrLf & "                "))
        parser.AddParsedSubObject(Me.__BuildControlLinkButtonAdvancedSettings())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            </td>" & vbCrLf & "            <td class=""FieldValue Top"">" & vbCrLf & "                "))
        parser.AddParsedSubObject(Me.__BuildControlLabelAdvancedSettings())
        parser.AddParsedSubObject(Me.__BuildControlPanelAdvancedSettings())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            </td>" & vbCrLf & "        </tr>" & vbCrLf & "        <tr>" & vbCrLf & "            <td class=""TCAdmin_VerticalSpacer"" colspan=""2"">" & vbCrLf & "            </td>" & vbCrLf & "        </tr>" & vbCrLf & "    "))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLinkButtonChangeSlots() As Global.TCAdmin.SDK.Web.UI.LinkButton
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.LinkButton()
        LinkButtonChangeSlots = ctrl
        ctrl.SkinID = "LinkButton"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LinkButtonChangeSlots"
        ctrl.EnableViewState = False
        ctrl.Text = "[ Change Slots ]"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabelChangeSlotsHint() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
        LabelChangeSlotsHint = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelChangeSlotsHint"
        ctrl.EnableViewState = False
        ctrl.Text = "Change the slots assigned to this service."
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabelSlots() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
        LabelSlots = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelSlots"
        ctrl.EnableViewState = False
        ctrl.Text = "Slots:"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlNumericTextBoxSlots() As Global.TCAdmin.SDK.Web.UI.NumericTextBox
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.NumericTextBox()
        NumericTextBoxSlots = ctrl
        ctrl.SkinID = "NumericTextBoxUInt"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "NumericTextBoxSlots"
        ctrl.ToolTip = "The number of slots allowed for this service."
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabelPackageSlots() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
        LabelPackageSlots = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelPackageSlots"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRadioButtonPublic() As Global.TCAdmin.SDK.Web.UI.RadioButton
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.RadioButton()
        RadioButtonPublic = ctrl
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "RadioButtonPublic"
        ctrl.Text = "Public"
        ctrl.Checked = True
        ctrl.GroupName = "Private"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRadioButtonPrivate() As Global.TCAdmin.SDK.Web.UI.RadioButton
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.RadioButton()
        RadioButtonPrivate = ctrl
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "RadioButtonPrivate"
        ctrl.Text = "Private"
        ctrl.GroupName = "Private"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlButtonChangeSlots() As Global.TCAdmin.SDK.Web.UI.Button
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Button()
        ButtonChangeSlots = ctrl
        ctrl.SkinID = "OKButton"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "ButtonChangeSlots"
        ctrl.Text = "Change"
        ctrl.ConfirmMessage = "Are you sure you want to change the slots assigned to this service?"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlPanelChangeSlots() As Global.TCAdmin.SDK.Web.UI.Panel
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Panel()
        PanelChangeSlots = ctrl
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "PanelChangeSlots"
        ctrl.Visible = False
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    <table class='FormFields TCAdmin_FormFields' width='100%'>" & vbCrLf & "                        <tr>" & vbCrLf & "                            <td class=""FieldName"">" & vbCrLf & "                                "))
        parser.AddParsedSubObject(Me.__BuildControlLabelSlots())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                            <td class=""FieldValue NoWrap"">" & vbCrLf & "                                "))
        parser.AddParsedSubObject(Me.__BuildControlNumericTextBoxSlots())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
        parser.AddParsedSubObject(Me.__BuildControlLabelPackageSlots())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                        </tr>" & vbCrLf & "                        <tr>" & vbCrLf & "                            <td colspan=""2"">" & vbCrLf & "                                "))
        parser.AddParsedSubObject(Me.__BuildControlRadioButtonPublic())
        parser.AddParsedSubObject(Me.__BuildControlRadioButtonPrivate())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                        </tr>" & vbCrLf & "                        <tr>" & vbCrLf & "                            <td class=""FieldValue"" colspan=""2"">" & vbCrLf & "                                "))
        parser.AddParsedSubObject(Me.__BuildControlButtonChangeSlots())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                        </tr>" & vbCrLf & "                    </table>" & vbCrLf & "                "))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlPlaceHolderChangeSlots() As Global.TCAdmin.SDK.Web.UI.PlaceHolder
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.PlaceHolder()
        PlaceHolderChangeSlots = ctrl
        ctrl.ID = "PlaceHolderChangeSlots"
        ctrl.RequiredPermissions = "({07405876-e8c2-4b24-a774-4ef57f596384,0,0})({d3b2aa93-7e2b-4e0d-8080-67d14b2fa8a9,3,0,128})({d3b2aa93-7e2b-4e0d-8080-67d14b2fa8a9,15,16,1})({d3b2aa93-7e2b-4e0d-8080-67d14b2fa8a9,17,16,2})({d3b2aa93-7e2b-4e0d-8080-67d14b2fa8a9,15,32,129})({d3b2aa93-7e2b-4e0d-8080-67d14b2fa8a9,17,32,130})({d3b2aa93-7e2b-4e0d-8080-67d14b2fa8a9,-1,64,1024})({d3b2aa93-7e2b-4e0d-8080-67d14b2fa8a9,15,32,2049})({d3b2aa93-7e2b-4e0d-8080-67d14b2fa8a9,17,32,2050})"
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        <tr>" & vbCrLf & "            <td class=""FieldValue Top"">" & vbCrLf & "                "))
        parser.AddParsedSubObject(Me.__BuildControlLinkButtonChangeSlots())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            </td>" & vbCrLf & "            <td class=""FieldValue Top"">" & vbCrLf & "                "))
        parser.AddParsedSubObject(Me.__BuildControlLabelChangeSlotsHint())
        parser.AddParsedSubObject(Me.__BuildControlPanelChangeSlots())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            </td>    " & vbCrLf & "        </tr>" & vbCrLf & "        <tr>" & vbCrLf & "            <td class=""TCAdmin_VerticalSpacer"" colspan=""2"">" & vbCrLf & "            </td>" & vbCrLf & "        </tr>" & vbCrLf & "    "))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLinkButtonChangeOwner() As Global.TCAdmin.SDK.Web.UI.LinkButton
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.LinkButton()
        LinkButtonChangeOwner = ctrl
        ctrl.SkinID = "LinkButton"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LinkButtonChangeOwner"
        ctrl.EnableViewState = False
        ctrl.Text = "[ Change Owner ]"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabelChangeOwnerHint() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
        LabelChangeOwnerHint = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelChangeOwnerHint"
        ctrl.EnableViewState = False
        ctrl.Text = "Change the owner of this service."
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabelChangeOwner() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
        LabelChangeOwner = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelChangeOwner"
        ctrl.EnableViewState = False
        ctrl.Text = "Owner:"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlUsersServiceOwner() As interface_base_usercontrols_objectselection_users_ascx
        Dim ctrl As New interface_base_usercontrols_objectselection_users_ascx()
        UsersServiceOwner = ctrl
        ctrl.InitializeAsUserControl(Me.Page)
        ctrl.ID = "UsersServiceOwner"
        ctrl.EnableShowAll = False
        ctrl.ShowCurrentUser = True
        ctrl.SkipSecurityOnBind = True
        ctrl.AutoDataBind = False
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlButtonChangeOwner() As Global.TCAdmin.SDK.Web.UI.Button
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Button()
        ButtonChangeOwner = ctrl
        ctrl.SkinID = "OKButton"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "ButtonChangeOwner"
        ctrl.Text = "Change"
        ctrl.ConfirmMessage = "Are you sure you want to change the owner of this service?"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlPanelChangeOwner() As Global.TCAdmin.SDK.Web.UI.Panel
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Panel()
        PanelChangeOwner = ctrl
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "PanelChangeOwner"
        ctrl.Visible = False
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    <table class='FormFields TCAdmin_FormFields' width='100%'>" & vbCrLf & "                        <tr>" & vbCrLf & "                            <td class=""FieldName"">" & vbCrLf & "                                "))
        parser.AddParsedSubObject(Me.__BuildControlLabelChangeOwner())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                            <td class=""FieldValue"">" & vbCrLf & "                                "))
        parser.AddParsedSubObject(Me.__BuildControlUsersServiceOwner())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                        </tr>" & vbCrLf & "                        <tr>" & vbCrLf & "                            <td class=""FieldValue"" colspan=""2"">" & vbCrLf & "                                "))
        parser.AddParsedSubObject(Me.__BuildControlButtonChangeOwner())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                        </tr>" & vbCrLf & "                    </table>" & vbCrLf & "                "))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlPlaceHolderChangeOwner() As Global.TCAdmin.SDK.Web.UI.PlaceHolder
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.PlaceHolder()
        PlaceHolderChangeOwner = ctrl
        ctrl.ID = "PlaceHolderChangeOwner"
        ctrl.RequiredPermissions = "({07405876-e8c2-4b24-a774-4ef57f596384,0,0})({d3b2aa93-7e2b-4e0d-8080-67d14b2fa8a9,3,0,128})({d3b2aa93-7e2b-4e0d-8080-67d14b2fa8a9,15,16,1}{07405876-e8c2-4b24-a774-4ef57f596384,2,16})({d3b2aa93-7e2b-4e0d-8080-67d14b2fa8a9,17,16,2})({d3b2aa93-7e2b-4e0d-8080-67d14b2fa8a9,15,32,129}{07405876-e8c2-4b24-a774-4ef57f596384,2,16})({d3b2aa93-7e2b-4e0d-8080-67d14b2fa8a9,17,32,130})"
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        <tr>" & vbCrLf & "            <td class=""FieldValue Top"">" & vbCrLf & "                "))
        parser.AddParsedSubObject(Me.__BuildControlLinkButtonChangeOwner())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            </td>" & vbCrLf & "            <td class=""FieldValue Top"">" & vbCrLf & "                "))
        parser.AddParsedSubObject(Me.__BuildControlLabelChangeOwnerHint())
        parser.AddParsedSubObject(Me.__BuildControlPanelChangeOwner())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            </td>    " & vbCrLf & "        </tr>" & vbCrLf & "        <tr>" & vbCrLf & "            <td class=""TCAdmin_VerticalSpacer"" colspan=""2"">" & vbCrLf & "            </td>" & vbCrLf & "        </tr>" & vbCrLf & "    "))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLinkButtonSetBillingInfo() As Global.TCAdmin.SDK.Web.UI.LinkButton
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.LinkButton()
        LinkButtonSetBillingInfo = ctrl
        ctrl.SkinID = "LinkButton"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LinkButtonSetBillingInfo"
        ctrl.EnableViewState = False
        ctrl.Text = "[ Set Billing Info ]"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabelSetBillingInfoHint() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
        LabelSetBillingInfoHint = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelSetBillingInfoHint"
        ctrl.EnableViewState = False
        ctrl.Text = "Set the billing id and status of this service."
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabelBillingId() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
        LabelBillingId = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelBillingId"
        ctrl.Text = "Billing Id:"
        ctrl.EnableViewState = False
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlTextBoxBillingId() As Global.TCAdmin.SDK.Web.UI.TextBox
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.TextBox()
        TextBoxBillingId = ctrl
        ctrl.SkinID = "TextBox"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "TextBoxBillingId"
        ctrl.MaxLength = 25
        ctrl.ToolTip = "The service's id in your billing software."
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabelBillingStatus() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
        LabelBillingStatus = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelBillingStatus"
        ctrl.Text = "Billing Status:"
        ctrl.EnableViewState = False
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlDropDownListBillingStatus() As Global.TCAdmin.SDK.Web.UI.DropDownList
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.DropDownList()
        DropDownListBillingStatus = ctrl
        ctrl.SkinID = "DropDownList"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "DropDownListBillingStatus"
        ctrl.EnumType = "TCAdmin.SDK.Resources.Objects.BillingStatus"
        ctrl.EnumAssembly = "TCAdmin.SDK"
        ctrl.ToolTip = "The service's status in your billing software."
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlButtonSetBillingInfo() As Global.TCAdmin.SDK.Web.UI.Button
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Button()
        ButtonSetBillingInfo = ctrl
        ctrl.SkinID = "SaveButton"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "ButtonSetBillingInfo"
        ctrl.Text = "Save"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlPanelSetBillingInfo() As Global.TCAdmin.SDK.Web.UI.Panel
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Panel()
        PanelSetBillingInfo = ctrl
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "PanelSetBillingInfo"
        ctrl.Visible = False
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    <table class='FormFields TCAdmin_FormFields' width='100%'>" & vbCrLf & "                        <tr>" & vbCrLf & "                            <td class=""FieldName"">" & vbCrLf & "                                "))
        parser.AddParsedSubObject(Me.__BuildControlLabelBillingId())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                            <td class=""FieldValue"">" & vbCrLf & "                                "))
        parser.AddParsedSubObject(Me.__BuildControlTextBoxBillingId())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                        </tr>" & vbCrLf & "                        <tr>" & vbCrLf & "                            <td class=""FieldName"">" & vbCrLf & "                                "))
        parser.AddParsedSubObject(Me.__BuildControlLabelBillingStatus())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                            <td class=""FieldValue"">" & vbCrLf & "                                "))
        parser.AddParsedSubObject(Me.__BuildControlDropDownListBillingStatus())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                        </tr>" & vbCrLf & "                        <tr>" & vbCrLf & "                            <td class=""FieldValue"" colspan=""2"">" & vbCrLf & "                                "))
        parser.AddParsedSubObject(Me.__BuildControlButtonSetBillingInfo())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                        </tr>" & vbCrLf & "                    </table>" & vbCrLf & "                "))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlPlaceHolderSetBillindInfo() As Global.TCAdmin.SDK.Web.UI.PlaceHolder
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.PlaceHolder()
        PlaceHolderSetBillindInfo = ctrl
        ctrl.ID = "PlaceHolderSetBillindInfo"
        ctrl.RequiredPermissions = "({07405876-e8c2-4b24-a774-4ef57f596384,0,0})({d3b2aa93-7e2b-4e0d-8080-67d14b2fa8a9,3,0,128})({d3b2aa93-7e2b-4e0d-8080-67d14b2fa8a9,15,16,1})({d3b2aa93-7e2b-4e0d-8080-67d14b2fa8a9,17,16,2})({d3b2aa93-7e2b-4e0d-8080-67d14b2fa8a9,15,32,129})({d3b2aa93-7e2b-4e0d-8080-67d14b2fa8a9,17,32,130})({d3b2aa93-7e2b-4e0d-8080-67d14b2fa8a9,3,0,1024})"
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        <tr>" & vbCrLf & "            <td class=""FieldValue Top"">" & vbCrLf & "                "))
        parser.AddParsedSubObject(Me.__BuildControlLinkButtonSetBillingInfo())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            </td>" & vbCrLf & "            <td class=""FieldValue Top"">" & vbCrLf & "                "))
        parser.AddParsedSubObject(Me.__BuildControlLabelSetBillingInfoHint())
        parser.AddParsedSubObject(Me.__BuildControlPanelSetBillingInfo())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            </td>    " & vbCrLf & "        </tr>" & vbCrLf & "        <tr>" & vbCrLf & "            <td class=""TCAdmin_VerticalSpacer"" colspan=""2"">" & vbCrLf & "            </td>" & vbCrLf & "        </tr>" & vbCrLf & "    "))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlHyperLinkReinstall() As Global.TCAdmin.SDK.Web.UI.HyperLink
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.HyperLink()
        HyperLinkReinstall = ctrl
        ctrl.SkinID = "HyperLinkCommand"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "HyperLinkReinstall"
        ctrl.EnableViewState = False
        ctrl.Text = "[ Reinstall ]"
        ctrl.NavigateUrl = "~/Interface/GameHosting/ServiceReinstall.aspx?serviceid={0}"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabelReinstallHint() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
        LabelReinstallHint = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelReinstallHint"
        ctrl.EnableViewState = False
        ctrl.Text = "Delete the files and reinstall this service."
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlPlaceHolderReinstall() As Global.TCAdmin.SDK.Web.UI.PlaceHolder
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.PlaceHolder()
        PlaceHolderReinstall = ctrl
        ctrl.ID = "PlaceHolderReinstall"
        ctrl.RequiredPermissions = "({07405876-e8c2-4b24-a774-4ef57f596384,0,8})({d3b2aa93-7e2b-4e0d-8080-67d14b2fa8a9,-1,0,96})"
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        <tr>" & vbCrLf & "            <td class=""FieldValue Top"">" & vbCrLf & "                "))
        parser.AddParsedSubObject(Me.__BuildControlHyperLinkReinstall())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            </td>" & vbCrLf & "            <td class=""FieldValue Top"">" & vbCrLf & "                "))
        parser.AddParsedSubObject(Me.__BuildControlLabelReinstallHint())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            </td>    " & vbCrLf & "        </tr>" & vbCrLf & "        <tr>" & vbCrLf & "            <td class=""TCAdmin_VerticalSpacer"" colspan=""2"">" & vbCrLf & "            </td>" & vbCrLf & "        </tr>" & vbCrLf & "    "))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLinkButtonRepairPermissions() As Global.TCAdmin.SDK.Web.UI.LinkButton
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.LinkButton()
        LinkButtonRepairPermissions = ctrl
        ctrl.SkinID = "LinkButton"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LinkButtonRepairPermissions"
        ctrl.EnableViewState = False
        ctrl.ConfirmMessage = "The service will be stopped. Are you sure you want to repair this service's file system permissions?"
        ctrl.Text = "[ Repair ]"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabelRepairPermissionsHint() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
        LabelRepairPermissionsHint = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelRepairPermissionsHint"
        ctrl.EnableViewState = False
        ctrl.Text = "Repair this service's file system permissions and game account."
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlPlaceHolderRepairPermissions() As Global.TCAdmin.SDK.Web.UI.PlaceHolder
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.PlaceHolder()
        PlaceHolderRepairPermissions = ctrl
        ctrl.ID = "PlaceHolderRepairPermissions"
        ctrl.RequiredPermissions = "({07405876-e8c2-4b24-a774-4ef57f596384,0,8})({d3b2aa93-7e2b-4e0d-8080-67d14b2fa8a9,-1,0,32800})"
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        <tr>" & vbCrLf & "            <td class=""FieldValue Top"">" & vbCrLf & "                "))
        parser.AddParsedSubObject(Me.__BuildControlLinkButtonRepairPermissions())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            </td>" & vbCrLf & "            <td class=""FieldValue Top"">" & vbCrLf & "                "))
        parser.AddParsedSubObject(Me.__BuildControlLabelRepairPermissionsHint())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            </td>    " & vbCrLf & "        </tr>" & vbCrLf & "        <tr>" & vbCrLf & "            <td class=""TCAdmin_VerticalSpacer"" colspan=""2"">" & vbCrLf & "            </td>" & vbCrLf & "        </tr>" & vbCrLf & "    "))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlHyperLinkMove() As Global.TCAdmin.SDK.Web.UI.HyperLink
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.HyperLink()
        HyperLinkMove = ctrl
        ctrl.SkinID = "HyperLinkCommand"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "HyperLinkMove"
        ctrl.EnableViewState = False
        ctrl.Text = "[ Move ]"
        ctrl.NavigateUrl = "~/Interface/GameHosting/ServiceMove.aspx?serviceid={0}"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control9() As HtmlTableCell
        Dim ctrl As New HtmlTableCell("td")
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "FieldValue Top")
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                "))
        parser.AddParsedSubObject(Me.__BuildControlHyperLinkMove())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabelMoveHint() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
        LabelMoveHint = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelMoveHint"
        ctrl.EnableViewState = False
        ctrl.Text = "Move this service to another server."
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control10() As HtmlTableCell
        Dim ctrl As New HtmlTableCell("td")
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "FieldValue Top")
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                "))
        parser.AddParsedSubObject(Me.__BuildControlLabelMoveHint())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlTRMoveService() As HtmlTableRow
        Dim ctrl As New HtmlTableRow()
        TRMoveService = ctrl
        ctrl.ID = "TRMoveService"
        ctrl.Cells.Add(Me.__BuildControl__control9())
        ctrl.Cells.Add(Me.__BuildControl__control10())
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control11() As HtmlTableCell
        Dim ctrl As New HtmlTableCell("td")
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "TCAdmin_VerticalSpacer")
        ctrl.ColSpan = 2
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlTRBelowMoveService() As HtmlTableRow
        Dim ctrl As New HtmlTableRow()
        TRBelowMoveService = ctrl
        ctrl.ID = "TRBelowMoveService"
        ctrl.Cells.Add(Me.__BuildControl__control11())
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlPlaceHolderMoveService() As Global.TCAdmin.SDK.Web.UI.PlaceHolder
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.PlaceHolder()
        PlaceHolderMoveService = ctrl
        ctrl.ID = "PlaceHolderMoveService"
        ctrl.RequiredPermissions = "({07405876-e8c2-4b24-a774-4ef57f596384,0,8})({d3b2aa93-7e2b-4e0d-8080-67d14b2fa8a9,8})"
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        parser.AddParsedSubObject(Me.__BuildControlTRMoveService())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        parser.AddParsedSubObject(Me.__BuildControlTRBelowMoveService())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLinkButtonDeleteService() As Global.TCAdmin.SDK.Web.UI.LinkButton
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.LinkButton()
        LinkButtonDeleteService = ctrl
        ctrl.SkinID = "LinkButton"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LinkButtonDeleteService"
        ctrl.EnableViewState = False
        ctrl.Text = "[ Delete ]"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabelDeleteHint() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
        LabelDeleteHint = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelDeleteHint"
        ctrl.EnableViewState = False
        ctrl.Text = "Delete this service and its files."
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabelScheduleDeletion() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
        LabelScheduleDeletion = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelScheduleDeletion"
        ctrl.EnableViewState = False
        ctrl.Text = "Delete:"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRadioButtonDeleteNow() As Global.TCAdmin.SDK.Web.UI.RadioButton
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.RadioButton()
        RadioButtonDeleteNow = ctrl
        ctrl.SkinID = "RadioButton"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "RadioButtonDeleteNow"
        ctrl.Checked = True
        ctrl.GroupName = "CreateSchedule"
        ctrl.Text = "Now"
        ctrl.AutoPostBack = True
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRadioButtonDeleteTime() As Global.TCAdmin.SDK.Web.UI.RadioButton
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.RadioButton()
        RadioButtonDeleteTime = ctrl
        ctrl.SkinID = "RadioButton"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "RadioButtonDeleteTime"
        ctrl.GroupName = "CreateSchedule"
        ctrl.Text = "At the specified time"
        ctrl.AutoPostBack = True
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabelDeleteTime() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
        LabelDeleteTime = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelDeleteTime"
        ctrl.EnableViewState = False
        ctrl.Text = "Deletion Time:"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlDateTimeDeletionTime() As interface_base_usercontrols_objectselection_datetime_ascx
        Dim ctrl As New interface_base_usercontrols_objectselection_datetime_ascx()
        DateTimeDeletionTime = ctrl
        ctrl.InitializeAsUserControl(Me.Page)
        ctrl.ID = "DateTimeDeletionTime"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlButtonDeleteService() As Global.TCAdmin.SDK.Web.UI.Button
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Button()
        ButtonDeleteService = ctrl
        ctrl.SkinID = "DeleteButton"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "ButtonDeleteService"
        ctrl.Text = "Delete"
        ctrl.ConfirmMessage = "Are you sure you want to delete this service?"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlPanelDeleteSchedule() As Global.TCAdmin.SDK.Web.UI.Panel
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Panel()
        PanelDeleteSchedule = ctrl
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "PanelDeleteSchedule"
        ctrl.Visible = False
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                <table class='FormFields TCAdmin_FormFields' width='100%'>" & vbCrLf & "                    <tr>" & vbCrLf & "                        <td class=""FieldName"">" & vbCrLf & "                            "))
        parser.AddParsedSubObject(Me.__BuildControlLabelScheduleDeletion())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                        <td class=""FieldValue"">" & vbCrLf & "                            "))
        parser.AddParsedSubObject(Me.__BuildControlRadioButtonDeleteNow())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
        parser.AddParsedSubObject(Me.__BuildControlRadioButtonDeleteTime())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                    <tr>" & vbCrLf & "                        <td class=""FieldName"">" & vbCrLf & "                            "))
        parser.AddParsedSubObject(Me.__BuildControlLabelDeleteTime())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                        <td class=""FieldValue"">" & vbCrLf & "                            "))
        parser.AddParsedSubObject(Me.__BuildControlDateTimeDeletionTime())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                    <tr>" & vbCrLf & "                        <td class=""FieldValue"" colspan=""2"">" & vbCrLf & "                            "))
        parser.AddParsedSubObject(Me.__BuildControlButtonDeleteService())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                </table>" & vbCrLf & "            "))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlPlaceHolderDeleteService() As Global.TCAdmin.SDK.Web.UI.PlaceHolder
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.PlaceHolder()
        PlaceHolderDeleteService = ctrl
        ctrl.ID = "PlaceHolderDeleteService"
        ctrl.RequiredPermissions = "({07405876-e8c2-4b24-a774-4ef57f596384,0,0})({d3b2aa93-7e2b-4e0d-8080-67d14b2fa8a9,3,0,128})({d3b2aa93-7e2b-4e0d-8080-67d14b2fa8a9,7,16,1})({d3b2aa93-7e2b-4e0d-8080-67d14b2fa8a9,18,16,2})({d3b2aa93-7e2b-4e0d-8080-67d14b2fa8a9,7,32,129})({d3b2aa93-7e2b-4e0d-8080-67d14b2fa8a9,18,32,130})({d3b2aa93-7e2b-4e0d-8080-67d14b2fa8a9,-1,64,1024})({d3b2aa93-7e2b-4e0d-8080-67d14b2fa8a9,7,32,2049})({d3b2aa93-7e2b-4e0d-8080-67d14b2fa8a9,18,32,2050})"
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    <tr>" & vbCrLf & "        <td class=""FieldValue Top"">" & vbCrLf & "            "))
        parser.AddParsedSubObject(Me.__BuildControlLinkButtonDeleteService())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        </td>" & vbCrLf & "        <td class=""FieldValue Top"">" & vbCrLf & "            "))
        parser.AddParsedSubObject(Me.__BuildControlLabelDeleteHint())
        parser.AddParsedSubObject(Me.__BuildControlPanelDeleteSchedule())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        </td>" & vbCrLf & "    </tr>" & vbCrLf & "    <tr>" & vbCrLf & "        <td class=""TCAdmin_VerticalSpacer"" colspan=""2"">" & vbCrLf & "        </td>" & vbCrLf & "    </tr>" & vbCrLf & "    "))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLinkButtonDetachService() As Global.TCAdmin.SDK.Web.UI.LinkButton
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.LinkButton()
        LinkButtonDetachService = ctrl
        ctrl.SkinID = "LinkButton"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LinkButtonDetachService"
        ctrl.EnableViewState = False
        ctrl.Text = "[ Detach ]"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabelDetachHint() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
        LabelDetachHint = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelDetachHint"
        ctrl.EnableViewState = False
        ctrl.Text = "Delete this service from the DATABASE ONLY."
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabelDetachWarning() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
        LabelDetachWarning = ctrl
        ctrl.SkinID = "ErrorLabel"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelDetachWarning"
        ctrl.EnableViewState = False
        ctrl.Text = "Only use this feature if the master/remote is permanently offline."
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlButtonDetachService() As Global.TCAdmin.SDK.Web.UI.Button
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Button()
        ButtonDetachService = ctrl
        ctrl.SkinID = "DeleteButton"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "ButtonDetachService"
        ctrl.Text = "Detach"
        ctrl.ConfirmMessage = "Are you sure you want to delete this service from the database?"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlPanelDetachService() As Global.TCAdmin.SDK.Web.UI.Panel
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Panel()
        PanelDetachService = ctrl
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "PanelDetachService"
        ctrl.Visible = False
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    <table class='FormFields TCAdmin_FormFields' width='100%'>" & vbCrLf & "                        <tr>" & vbCrLf & "                            <td>" & vbCrLf & "                                "))
        parser.AddParsedSubObject(Me.__BuildControlLabelDetachWarning())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                        </tr>" & vbCrLf & "                        <tr>" & vbCrLf & "                            <td class=""FieldValue"">" & vbCrLf & "                                "))
        parser.AddParsedSubObject(Me.__BuildControlButtonDetachService())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                        </tr>" & vbCrLf & "                    </table>" & vbCrLf & "                "))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlPlaceHolderDetachService() As Global.TCAdmin.SDK.Web.UI.PlaceHolder
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.PlaceHolder()
        PlaceHolderDetachService = ctrl
        ctrl.ID = "PlaceHolderDetachService"
        ctrl.RequiredPermissions = "({07405876-e8c2-4b24-a774-4ef57f596384,0,0})"
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        <tr>" & vbCrLf & "            <td class=""FieldValue Top"">" & vbCrLf & "                "))
        parser.AddParsedSubObject(Me.__BuildControlLinkButtonDetachService())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            </td>" & vbCrLf & "            <td class=""FieldValue Top"">" & vbCrLf & "                "))
        parser.AddParsedSubObject(Me.__BuildControlLabelDetachHint())
        parser.AddParsedSubObject(Me.__BuildControlPanelDetachService())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            </td>" & vbCrLf & "        </tr>" & vbCrLf & "        <tr>" & vbCrLf & "            <td class=""TCAdmin_VerticalSpacer"" colspan=""2"">" & vbCrLf & "            </td>" & vbCrLf & "        </tr>" & vbCrLf & "        "))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLinkButtonCustomAction() As Global.TCAdmin.SDK.Web.UI.LinkButton
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.LinkButton()
        ctrl.TemplateControl = Me
        ctrl.SkinID = "LinkButton"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LinkButtonCustomAction"
        ctrl.CommandName = "CustomAction"
        AddHandler ctrl.Load, AddressOf Me.CustomActionLoad
        AddHandler ctrl.Click, AddressOf Me.ExecuteCustomAction
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBindingLinkButtonCustomAction
        Return ctrl
    End Function

    Public Sub __DataBindingLinkButtonCustomAction(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.LinkButton = CType(sender, Global.TCAdmin.SDK.Web.UI.LinkButton)
        Dim container As RepeaterItem = CType(ctrl.BindingContainer, RepeaterItem)
        ctrl.ConfirmMessage = System.Convert.ToString(IIf(String.IsNullOrEmpty(System.Web.UI.DataBinder.Eval(container, "DataItem.CustomPrompt")), TCAdmin.GameHosting.SDK.Web.Resources.PostBackIconEventHandlers.CustomScriptHandler.Message_Confirm, System.Web.UI.DataBinder.Eval(container, "DataItem.CustomPrompt")), System.Globalization.CultureInfo.CurrentCulture)
        ctrl.Text = System.Convert.ToString(String.Format("[ {0} ]", System.Web.UI.DataBinder.Eval(container, "DataItem.Name")), System.Globalization.CultureInfo.CurrentCulture)
        ctrl.CommandArgument = System.Convert.ToString(String.Format("{0}|{1}", System.Web.UI.DataBinder.Eval(container, "DataItem.ScriptId"), System.Web.UI.DataBinder.Eval(container, "DataItem.ModId")), System.Globalization.CultureInfo.CurrentCulture)
        ctrl.Visible = System.Convert.ToBoolean(Not CBool(System.Web.UI.DataBinder.Eval(container, "DataItem.PromptVariables")), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlHyperLinkCustomAction() As Global.TCAdmin.SDK.Web.UI.HyperLink
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.HyperLink()
        ctrl.TemplateControl = Me
        ctrl.SkinID = "HyperLinkCommand"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "HyperLinkCustomAction"
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBindingHyperLinkCustomAction
        Return ctrl
    End Function

    Public Sub __DataBindingHyperLinkCustomAction(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.HyperLink = CType(sender, Global.TCAdmin.SDK.Web.UI.HyperLink)
        Dim container As RepeaterItem = CType(ctrl.BindingContainer, RepeaterItem)
        ctrl.NavigateUrl = System.Convert.ToString(String.Format("~/Interface/GameHosting/ServiceExecuteScript.aspx?serviceid={0}&scriptid={1}&modid={2}", TCAdmin.GameHosting.SDK.Objects.Service.GetSelectedService().ServiceId, System.Web.UI.DataBinder.Eval(container, "DataItem.ScriptId"), System.Web.UI.DataBinder.Eval(container, "DataItem.ModId")), System.Globalization.CultureInfo.CurrentCulture)
        ctrl.Text = System.Convert.ToString(String.Format("[ {0} ]", System.Web.UI.DataBinder.Eval(container, "DataItem.Name")), System.Globalization.CultureInfo.CurrentCulture)
        ctrl.Visible = System.Convert.ToBoolean(CBool(System.Web.UI.DataBinder.Eval(container, "DataItem.PromptVariables")), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabelCustomActionDescription() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
        ctrl.TemplateControl = Me
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelCustomActionDescription"
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBindingLabelCustomActionDescription
        Return ctrl
    End Function

    Public Sub __DataBindingLabelCustomActionDescription(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.Label = CType(sender, Global.TCAdmin.SDK.Web.UI.Label)
        Dim container As RepeaterItem = CType(ctrl.BindingContainer, RepeaterItem)
        ctrl.Text = System.Convert.ToString(System.Web.UI.DataBinder.Eval(container, "DataItem.Description"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control12(ByVal __ctrl As Control)
        Dim parser As IParserAccessor = __ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                <tr>" & vbCrLf & "                    <td class=""FieldValue Top"">" & vbCrLf & "                        "))
        parser.AddParsedSubObject(Me.__BuildControlLinkButtonCustomAction())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        "))
        parser.AddParsedSubObject(Me.__BuildControlHyperLinkCustomAction())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                    <td class=""FieldValue Top"">" & vbCrLf & "                        "))
        parser.AddParsedSubObject(Me.__BuildControlLabelCustomActionDescription())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "                <tr>" & vbCrLf & "                    <td class=""TCAdmin_VerticalSpacer"" colspan=""2"">" & vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "            "))
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlRepeaterCustomActions() As System.Web.UI.WebControls.Repeater
        Dim ctrl As New System.Web.UI.WebControls.Repeater()
        RepeaterCustomActions = ctrl
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "RepeaterCustomActions"
        ctrl.ItemTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf Me.__BuildControl__control12))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlPlaceHolderCustomActions() As Global.TCAdmin.SDK.Web.UI.PlaceHolder
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.PlaceHolder()
        PlaceHolderCustomActions = ctrl
        ctrl.ID = "PlaceHolderCustomActions"
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        parser.AddParsedSubObject(Me.__BuildControlRepeaterCustomActions())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlMessage1() As Global.TCAdmin.SDK.Web.UI.Message
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Message()
        Message1 = ctrl
        ctrl.SkinID = "Message"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "Message1"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControlTree(ByVal __ctrl As interface_gamehosting_usercontrols_serviceactions_ascx)
        Dim parser As IParserAccessor = __ctrl
        parser.AddParsedSubObject(Me.__BuildControlPlaceHolderSendEmail())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
        parser.AddParsedSubObject(Me.__BuildControlPlaceHolderSuspendEnable())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
        parser.AddParsedSubObject(Me.__BuildControlPlaceHolderAdvancedSettings())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
        parser.AddParsedSubObject(Me.__BuildControlPlaceHolderChangeSlots())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
        parser.AddParsedSubObject(Me.__BuildControlPlaceHolderChangeOwner())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
        parser.AddParsedSubObject(Me.__BuildControlPlaceHolderSetBillindInfo())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
        parser.AddParsedSubObject(Me.__BuildControlPlaceHolderReinstall())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
        parser.AddParsedSubObject(Me.__BuildControlPlaceHolderRepairPermissions())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
        parser.AddParsedSubObject(Me.__BuildControlPlaceHolderMoveService())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
        parser.AddParsedSubObject(Me.__BuildControlPlaceHolderDeleteService())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
        parser.AddParsedSubObject(Me.__BuildControlPlaceHolderDetachService())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
        parser.AddParsedSubObject(Me.__BuildControlPlaceHolderCustomActions())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    <tr>" & vbCrLf & "        <td class=""Centered"" colspan=""2"">" & vbCrLf & "            "))
        parser.AddParsedSubObject(Me.__BuildControlMessage1())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        </td>" & vbCrLf & "    </tr>" & vbCrLf))
    End Sub

    <DebuggerNonUserCode()>
    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize()
        Me.__BuildControlTree(Me)
    End Sub
End Class
End Namespace
