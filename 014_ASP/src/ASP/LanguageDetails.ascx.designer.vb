Option Strict On
Option Explicit On


Namespace ASP
'''<summary>
'''interface_base_usercontrols_languagedetails_ascx control.
'''</summary>
<System.Runtime.CompilerServices.CompilerGlobalScope()>
Public Class interface_base_usercontrols_languagedetails_ascx
    Inherits Global.Web.Base.LanguageDetails

    Private Shared __initialized As Boolean

    Private Shared __stringResource As Object

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Sub New()
        Me.AppRelativeVirtualPath = "~/Interface/Base/UserControls/LanguageDetails.ascx"
        If Not __initialized Then
            __stringResource = Me.ReadStringResource()
            __initialized = True
        End If
    End Sub

    '''<summary>
    '''Profile property.
    '''</summary>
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

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadAjaxManager1() As Global.Telerik.Web.UI.RadAjaxManagerProxy
        Dim ctrl As New Global.Telerik.Web.UI.RadAjaxManagerProxy()
        RadAjaxManager1 = ctrl
        ctrl.ID = "RadAjaxManager1"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTabLanguageInfo() As Global.Telerik.Web.UI.RadTab
        Dim ctrl As New Global.Telerik.Web.UI.RadTab()
        TabLanguageInfo = ctrl
        ctrl.ApplyStyleSheetSkin(Me.Page)
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("ID", "TabLanguageInfo")
        ctrl.Text = "Language Information"
        ctrl.PageViewID = "PageViewLanguageInfo"
        ctrl.Selected = True
        ctrl.Visible = False
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control2(ByVal __ctrl As Global.Telerik.Web.UI.RadTabCollection)
        Dim tab As Global.Telerik.Web.UI.RadTab = __BuildControlTabLanguageInfo()
        __ctrl.Add(tab)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadTabStripLanguageDetails() As Global.Telerik.Web.UI.RadTabStrip
        Dim ctrl As New Global.Telerik.Web.UI.RadTabStrip()
        RadTabStripLanguageDetails = ctrl
        ctrl.SkinID = "RadTabStrip"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "RadTabStripLanguageDetails"
        ctrl.MultiPageID = "RadMultiPageLanguageDetails"
        ctrl.SelectedIndex = 0
        __BuildControl__control2(ctrl.Tabs)
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTabToolBar1() As interface_base_usercontrols_tabtoolbar_ascx
        Dim ctrl As New interface_base_usercontrols_tabtoolbar_ascx()
        TabToolBar1 = CType(ctrl, Global.Web.Base.TabToolBar)
        ctrl.InitializeAsUserControl(Me.Page)
        ctrl.ID = "TabToolBar1"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelId() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
        LabelId = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelId"
        ctrl.Text = "Id:"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelIdDisplay() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
        LabelIdDisplay = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelIdDisplay"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelName() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
        LabelName = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelName"
        ctrl.Text = "Name:"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTextBoxName() As Global.TCAdmin.SDK.Web.UI.TextBox
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.TextBox()
        TextBoxName = ctrl
        ctrl.SkinID = "TextBox"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "TextBoxName"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlDropDownListLanguages() As Global.TCAdmin.SDK.Web.UI.DropDownList
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.DropDownList()
        DropDownListLanguages = ctrl
        ctrl.SkinID = "DropDownList"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "DropDownListLanguages"
        ctrl.DataValueField = "Name"
        ctrl.DataTextField = "NativeName"
        ctrl.AutoPostBack = True
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlCheckBoxDefault() As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.CheckBox()
        CheckBoxDefault = ctrl
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.Text = "Default language"
        ctrl.ID = "CheckBoxDefault"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelNumberFormat() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
        LabelNumberFormat = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelNumberFormat"
        ctrl.Text = "Number Format:"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelNumberDisplay() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
        LabelNumberDisplay = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelNumberDisplay"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelTimeFormat() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
        LabelTimeFormat = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelTimeFormat"
        ctrl.Text = "Time Format:"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelTimeDisplay() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
        LabelTimeDisplay = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelTimeDisplay"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelShortDateFormat() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
        LabelShortDateFormat = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelShortDateFormat"
        ctrl.Text = "Short Date Format:"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelShortDateDisplay() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
        LabelShortDateDisplay = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelShortDateDisplay"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelLongDateFormat() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
        LabelLongDateFormat = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelLongDateFormat"
        ctrl.Text = "Long Date Format:"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelLongDateDisplay() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
        LabelLongDateDisplay = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelLongDateDisplay"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPageViewLanguageInfo() As Global.Telerik.Web.UI.RadPageView
        Dim ctrl As New Global.Telerik.Web.UI.RadPageView()
        PageViewLanguageInfo = ctrl
        ctrl.SkinID = "RadPageView"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "PageViewLanguageInfo"
        Dim labelIdCtrl, labelTimeDisplayCtrl, labelShortDateFormatCtrl, labelShortDateDisplayCtrl, labelLongDateFormatCtrl, labelLongDateDisplayCtrl, labelIdDisplayCtrl, labelNameCtrl As Global.TCAdmin.SDK.Web.UI.Label
        Dim textBoxNameCtrl As Global.TCAdmin.SDK.Web.UI.TextBox
        Dim dropDownListLanguagesCtrl As Global.TCAdmin.SDK.Web.UI.DropDownList
        Dim checkBoxDefaultCtrl As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim labelNumberFormatCtrl, labelNumberDisplayCtrl, labelTimeFormatCtrl As Global.TCAdmin.SDK.Web.UI.Label
        Dim parser As System.Web.UI.IParserAccessor = ctrl
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(4554, 285, True))
        labelIdCtrl = __BuildControlLabelId()
        parser.AddParsedSubObject(labelIdCtrl)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl("</td>" & vbCrLf & "                    <td class=""FieldValue"">"))
        labelIdDisplayCtrl = __BuildControlLabelIdDisplay()
        parser.AddParsedSubObject(labelIdDisplayCtrl)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl("</td>" & vbCrLf & "                </tr>" & vbCrLf & "                <tr>" & vbCrLf & "                    <td class=""FieldName"">"))
        labelNameCtrl = __BuildControlLabelName()
        parser.AddParsedSubObject(labelNameCtrl)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl("</td>" & vbCrLf & "                    <td class=""FieldValue"">"))
        textBoxNameCtrl = __BuildControlTextBoxName()
        parser.AddParsedSubObject(textBoxNameCtrl)
        dropDownListLanguagesCtrl = __BuildControlDropDownListLanguages()
        parser.AddParsedSubObject(dropDownListLanguagesCtrl)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl("</td>" & vbCrLf & "                </tr>" & vbCrLf & "                <tr>" & vbCrLf & "                    <td class=""FieldName""></TCAdminWeb:Label></td>" & vbCrLf & "                    <td class=""FieldValue"">"))
        checkBoxDefaultCtrl = __BuildControlCheckBoxDefault()
        parser.AddParsedSubObject(checkBoxDefaultCtrl)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl("</td>" & vbCrLf & "                </tr>" & vbCrLf & "                <tr>" & vbCrLf & "                    <td class=""FieldName"">"))
        labelNumberFormatCtrl = __BuildControlLabelNumberFormat()
        parser.AddParsedSubObject(labelNumberFormatCtrl)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl("</td>" & vbCrLf & "                    <td class=""FieldValue"">"))
        labelNumberDisplayCtrl = __BuildControlLabelNumberDisplay()
        parser.AddParsedSubObject(labelNumberDisplayCtrl)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl("</td>" & vbCrLf & "                </tr>" & vbCrLf & "                <tr>" & vbCrLf & "                    <td class=""FieldName"">"))
        labelTimeFormatCtrl = __BuildControlLabelTimeFormat()
        parser.AddParsedSubObject(labelTimeFormatCtrl)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl("</td>" & vbCrLf & "                    <td class=""FieldValue"">"))
        labelTimeDisplayCtrl = __BuildControlLabelTimeDisplay()
        parser.AddParsedSubObject(labelTimeDisplayCtrl)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl("</td>" & vbCrLf & "                </tr>" & vbCrLf & "                <tr>" & vbCrLf & "                    <td class=""FieldName"">"))
        labelShortDateFormatCtrl = __BuildControlLabelShortDateFormat()
        parser.AddParsedSubObject(labelShortDateFormatCtrl)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl("</td>" & vbCrLf & "                    <td class=""FieldValue"">"))
        labelShortDateDisplayCtrl = __BuildControlLabelShortDateDisplay()
        parser.AddParsedSubObject(labelShortDateDisplayCtrl)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl("</td>" & vbCrLf & "                </tr>" & vbCrLf & "                <tr>" & vbCrLf & "                    <td class=""FieldName"">"))
        labelLongDateFormatCtrl = __BuildControlLabelLongDateFormat()
        parser.AddParsedSubObject(labelLongDateFormatCtrl)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl("</td>" & vbCrLf & "                    <td class=""FieldValue"">"))
        labelLongDateDisplayCtrl = __BuildControlLabelLongDateDisplay()
        parser.AddParsedSubObject(labelLongDateDisplayCtrl)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl("</td>" & vbCrLf & "                </tr>" & vbCrLf & "            </table>" & vbCrLf & "        "))
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadMultiPageLanguageDetails() As Global.Telerik.Web.UI.RadMultiPage
        Dim ctrl As New Global.Telerik.Web.UI.RadMultiPage()
        RadMultiPageLanguageDetails = ctrl
        ctrl.SkinID = "RadMultiPage"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "RadMultiPageLanguageDetails"
        ctrl.SelectedIndex = 0
        Dim pageView As Global.Telerik.Web.UI.RadPageView
        Dim parser As System.Web.UI.IParserAccessor = ctrl
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        "))
        pageView = __BuildControlPageViewLanguageInfo()
        parser.AddParsedSubObject(pageView)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    "))
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPanelContainer() As Global.TCAdmin.SDK.Web.UI.Panel
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Panel()
        PanelContainer = ctrl
        ctrl.SkinID = "Panel"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "PanelContainer"
        ctrl.IsHeaderContainer = True
        Dim tabStrip As Global.Telerik.Web.UI.RadTabStrip
        Dim toolBar As interface_base_usercontrols_tabtoolbar_ascx
        Dim multiPage As Global.Telerik.Web.UI.RadMultiPage
        Dim parser As System.Web.UI.IParserAccessor = ctrl
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    <div>" & vbCrLf & "        "))
        tabStrip = __BuildControlRadTabStripLanguageDetails()
        parser.AddParsedSubObject(tabStrip)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        "))
        toolBar = __BuildControlTabToolBar1()
        parser.AddParsedSubObject(toolBar)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    </div>" & vbCrLf & "    "))
        multiPage = __BuildControlRadMultiPageLanguageDetails()
        parser.AddParsedSubObject(multiPage)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf))
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControlTree(ByVal __ctrl As interface_base_usercontrols_languagedetails_ascx)
        Dim ajaxManager As Global.Telerik.Web.UI.RadAjaxManagerProxy = __BuildControlRadAjaxManager1()
        Dim panel As Global.TCAdmin.SDK.Web.UI.Panel
        Dim parser As System.Web.UI.IParserAccessor = __ctrl
        parser.AddParsedSubObject(ajaxManager)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf))
        panel = __BuildControlPanelContainer()
        parser.AddParsedSubObject(panel)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize()
        Me.SetStringResourcePointer(__stringResource, 0)
        __BuildControlTree(Me)
    End Sub
End Class
End Namespace
