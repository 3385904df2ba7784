Option Strict On
Option Explicit On


Namespace ASP
<Global.System.Runtime.CompilerServices.CompilerGlobalScopeAttribute()> _
Public Class interface_gamehosting_usercontrols_teamspeakserviceinformation_ascx
    Inherits Global.Web.GameHosting.TeamSpeakServiceInformation

    Private Shared __initialized As Boolean

    Private Shared __stringResource As Object

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Sub New()
        MyBase.New()
        Me.AppRelativeVirtualPath = "~/Interface/GameHosting/UserControls/TeamSpeakServiceInformation.ascx"
        If (interface_gamehosting_usercontrols_teamspeakserviceinformation_ascx.__initialized = False) Then
            interface_gamehosting_usercontrols_teamspeakserviceinformation_ascx.__stringResource = Me.ReadStringResource()
            interface_gamehosting_usercontrols_teamspeakserviceinformation_ascx.__initialized = True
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
            Return CType(Me.Context.ApplicationInstance, global_asax)
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control5() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl
        __ctrl = New Global.Telerik.Web.UI.AjaxUpdatedControl()
        __ctrl.ControlID = "RadTabStripTeamSpeakServiceHome"
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control6() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl
        __ctrl = New Global.Telerik.Web.UI.AjaxUpdatedControl()
        __ctrl.ControlID = "RadMultiPageServiceHome"
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control4(ByVal __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim updatedTabStrip As Global.Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control5()
        __ctrl.Add(updatedTabStrip)
        Dim updatedMultiPage As Global.Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control6()
        __ctrl.Add(updatedMultiPage)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control3() As Global.Telerik.Web.UI.AjaxSetting
        Dim __ctrl As Global.Telerik.Web.UI.AjaxSetting
        __ctrl = New Global.Telerik.Web.UI.AjaxSetting()
        __ctrl.AjaxControlID = "RadTabStripTeamSpeakServiceHome"
        Me.__BuildControl__control4(__ctrl.UpdatedControls)
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control9() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl
        __ctrl = New Global.Telerik.Web.UI.AjaxUpdatedControl()
        __ctrl.ControlID = "RadMultiPageServiceHome"
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control8(ByVal __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim updatedMultiPage As Global.Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control9()
        __ctrl.Add(updatedMultiPage)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control7() As Global.Telerik.Web.UI.AjaxSetting
        Dim __ctrl As Global.Telerik.Web.UI.AjaxSetting
        __ctrl = New Global.Telerik.Web.UI.AjaxSetting()
        __ctrl.AjaxControlID = "LinkButtonStart"
        Me.__BuildControl__control8(__ctrl.UpdatedControls)
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control12() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl
        __ctrl = New Global.Telerik.Web.UI.AjaxUpdatedControl()
        __ctrl.ControlID = "RadMultiPageServiceHome"
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control11(ByVal __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim updatedMultiPage As Global.Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control12()
        __ctrl.Add(updatedMultiPage)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control10() As Global.Telerik.Web.UI.AjaxSetting
        Dim __ctrl As Global.Telerik.Web.UI.AjaxSetting
        __ctrl = New Global.Telerik.Web.UI.AjaxSetting()
        __ctrl.AjaxControlID = "LinkButtonRestart"
        Me.__BuildControl__control11(__ctrl.UpdatedControls)
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control15() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl
        __ctrl = New Global.Telerik.Web.UI.AjaxUpdatedControl()
        __ctrl.ControlID = "RadMultiPageServiceHome"
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control14(ByVal __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim updatedMultiPage As Global.Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control15()
        __ctrl.Add(updatedMultiPage)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control13() As Global.Telerik.Web.UI.AjaxSetting
        Dim __ctrl As Global.Telerik.Web.UI.AjaxSetting
        __ctrl = New Global.Telerik.Web.UI.AjaxSetting()
        __ctrl.AjaxControlID = "LinkButtonStop"
        Me.__BuildControl__control14(__ctrl.UpdatedControls)
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control18() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl
        __ctrl = New Global.Telerik.Web.UI.AjaxUpdatedControl()
        __ctrl.ControlID = "RadMultiPageServiceHome"
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control17(ByVal __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim updatedMultiPage As Global.Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control18()
        __ctrl.Add(updatedMultiPage)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control16() As Global.Telerik.Web.UI.AjaxSetting
        Dim __ctrl As Global.Telerik.Web.UI.AjaxSetting
        __ctrl = New Global.Telerik.Web.UI.AjaxSetting()
        __ctrl.AjaxControlID = "ButtonSaveService"
        Me.__BuildControl__control17(__ctrl.UpdatedControls)
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control2(ByVal __ctrl As Global.Telerik.Web.UI.AjaxSettingsCollection)
        Dim settingTabStrip As Global.Telerik.Web.UI.AjaxSetting = Me.__BuildControl__control3()
        __ctrl.Add(settingTabStrip)
        Dim settingStart As Global.Telerik.Web.UI.AjaxSetting = Me.__BuildControl__control7()
        __ctrl.Add(settingStart)
        Dim settingRestart As Global.Telerik.Web.UI.AjaxSetting = Me.__BuildControl__control10()
        __ctrl.Add(settingRestart)
        Dim settingStop As Global.Telerik.Web.UI.AjaxSetting = Me.__BuildControl__control13()
        __ctrl.Add(settingStop)
        Dim settingSave As Global.Telerik.Web.UI.AjaxSetting = Me.__BuildControl__control16()
        __ctrl.Add(settingSave)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlRadAjaxManagerProxy1() As Global.Telerik.Web.UI.RadAjaxManagerProxy
        Dim __ctrl As Global.Telerik.Web.UI.RadAjaxManagerProxy
        __ctrl = New Global.Telerik.Web.UI.RadAjaxManagerProxy()
        Me.RadAjaxManagerProxy1 = __ctrl
        __ctrl.ID = "RadAjaxManagerProxy1"
        Me.__BuildControl__control2(__ctrl.AjaxSettings)
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlTabServiceInfo() As Global.Telerik.Web.UI.RadTab
        Dim __ctrl As Global.Telerik.Web.UI.RadTab
        __ctrl = New Global.Telerik.Web.UI.RadTab()
        Me.TabServiceInfo = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("ID", "TabServiceInfo")
        __ctrl.Text = "Service Information"
        __ctrl.PageViewID = "PageViewServiceInfo"
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlTabServiceActions() As Global.Telerik.Web.UI.RadTab
        Dim __ctrl As Global.Telerik.Web.UI.RadTab
        __ctrl = New Global.Telerik.Web.UI.RadTab()
        Me.TabServiceActions = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("ID", "TabServiceActions")
        __ctrl.Text = "Actions"
        __ctrl.PageViewID = "PageViewServiceActions"
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control19(ByVal __ctrl As Global.Telerik.Web.UI.RadTabCollection)
        Dim tabInfo As Global.Telerik.Web.UI.RadTab = Me.__BuildControlTabServiceInfo()
        __ctrl.Add(tabInfo)
        Dim tabActions As Global.Telerik.Web.UI.RadTab = Me.__BuildControlTabServiceActions()
        __ctrl.Add(tabActions)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlRadTabStripTeamSpeakServiceHome() As Global.Telerik.Web.UI.RadTabStrip
        Dim __ctrl As Global.Telerik.Web.UI.RadTabStrip
        __ctrl = New Global.Telerik.Web.UI.RadTabStrip()
        Me.RadTabStripTeamSpeakServiceHome = __ctrl
        __ctrl.SkinID = "RadTabStrip"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "RadTabStripTeamSpeakServiceHome"
        __ctrl.SelectedIndex = 0
        __ctrl.MultiPageID = "RadMultiPageServiceHome"
        Me.__BuildControl__control19(__ctrl.Tabs)
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLabelOwnerId() As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Label
        __ctrl = New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelOwnerId = __ctrl
        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelOwnerId"
        __ctrl.EnableViewState = False
        __ctrl.Text = "Owner:"
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLabelOwnerIdDisplay() As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Label
        __ctrl = New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelOwnerIdDisplay = __ctrl
        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelOwnerIdDisplay"
        __ctrl.EnableViewState = False
        __ctrl.Visible = False
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlHyperLinkOwnerIdDisplay() As Global.TCAdmin.SDK.Web.UI.HyperLink
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.HyperLink
        __ctrl = New Global.TCAdmin.SDK.Web.UI.HyperLink()
        Me.HyperLinkOwnerIdDisplay = __ctrl
        __ctrl.SkinID = "HyperLink"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "HyperLinkOwnerIdDisplay"
        __ctrl.EnableViewState = False
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlPlaceHolderOwnerInfo() As Global.TCAdmin.SDK.Web.UI.PlaceHolder
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.PlaceHolder
        __ctrl = New Global.TCAdmin.SDK.Web.UI.PlaceHolder()
        Me.PlaceHolderOwnerInfo = __ctrl
        __ctrl.ID = "PlaceHolderOwnerInfo"
        Dim labelOwner As Global.TCAdmin.SDK.Web.UI.Label
        Dim labelOwnerDisplay As Global.TCAdmin.SDK.Web.UI.Label
        Dim hyperLinkOwner As Global.TCAdmin.SDK.Web.UI.HyperLink
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                    <tr>" & vbCrLf & "                        <td class=""FieldName"">" & vbCrLf & "                            "))
        labelOwner = Me.__BuildControlLabelOwnerId()
        __parser.AddParsedSubObject(labelOwner)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                        <td class=""FieldValue"">" & vbCrLf & "                            "))
        labelOwnerDisplay = Me.__BuildControlLabelOwnerIdDisplay()
        __parser.AddParsedSubObject(labelOwnerDisplay)
        hyperLinkOwner = Me.__BuildControlHyperLinkOwnerIdDisplay()
        __parser.AddParsedSubObject(hyperLinkOwner)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                "))
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLabelUniqueId() As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Label
        __ctrl = New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelUniqueId = __ctrl
        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelUniqueId"
        __ctrl.EnableViewState = False
        __ctrl.Text = "Unique Id:"
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLabelUniqueIdDisplay() As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Label
        __ctrl = New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelUniqueIdDisplay = __ctrl
        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelUniqueIdDisplay"
        __ctrl.EnableViewState = False
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlPlaceHolderUniqueId() As Global.TCAdmin.SDK.Web.UI.PlaceHolder
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.PlaceHolder
        __ctrl = New Global.TCAdmin.SDK.Web.UI.PlaceHolder()
        Me.PlaceHolderUniqueId = __ctrl
        __ctrl.ID = "PlaceHolderUniqueId"
        __ctrl.RequiredPermissions = "({07405876-e8c2-4b24-a774-4ef57f596384,0,0})({d3b2aa93-7e2b-4e0d-8080-67d14b2fa8a9,6,16,20})"
        Dim labelUnique As Global.TCAdmin.SDK.Web.UI.Label
        Dim labelUniqueDisplay As Global.TCAdmin.SDK.Web.UI.Label
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                    <tr>" & vbCrLf & "                        <td class=""FieldName"">" & vbCrLf & "                            "))
        labelUnique = Me.__BuildControlLabelUniqueId()
        __parser.AddParsedSubObject(labelUnique)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                        <td class=""FieldValue"">" & vbCrLf & "                            "))
        labelUniqueDisplay = Me.__BuildControlLabelUniqueIdDisplay()
        __parser.AddParsedSubObject(labelUniqueDisplay)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                "))
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLabelConnectionInfo() As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Label
        __ctrl = New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelConnectionInfo = __ctrl
        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelConnectionInfo"
        __ctrl.EnableViewState = False
        __ctrl.Text = "Connection Info:"
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLabelConnectionInfoDisplay() As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Label
        __ctrl = New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelConnectionInfoDisplay = __ctrl
        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelConnectionInfoDisplay"
        __ctrl.EnableViewState = False
        __ctrl.Visible = False
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlHyperLinkConnectionInfoDisplay() As Global.TCAdmin.SDK.Web.UI.HyperLink
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.HyperLink
        __ctrl = New Global.TCAdmin.SDK.Web.UI.HyperLink()
        Me.HyperLinkConnectionInfoDisplay = __ctrl
        __ctrl.SkinID = "HyperLink"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "HyperLinkConnectionInfoDisplay"
        __ctrl.Visible = False
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLabelWebAdmin() As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Label
        __ctrl = New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelWebAdmin = __ctrl
        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelWebAdmin"
        __ctrl.EnableViewState = False
        __ctrl.Text = "Web Admin:"
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlHyperLinkWebAdmin() As Global.TCAdmin.SDK.Web.UI.HyperLink
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.HyperLink
        __ctrl = New Global.TCAdmin.SDK.Web.UI.HyperLink()
        Me.HyperLinkWebAdmin = __ctrl
        __ctrl.SkinID = "HyperLink"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "HyperLinkWebAdmin"
        __ctrl.EnableViewState = False
        __ctrl.Target = "_blank"
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlPlaceHolderWebAdmin() As Global.TCAdmin.SDK.Web.UI.PlaceHolder
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.PlaceHolder
        __ctrl = New Global.TCAdmin.SDK.Web.UI.PlaceHolder()
        Me.PlaceHolderWebAdmin = __ctrl
        __ctrl.ID = "PlaceHolderWebAdmin"
        Dim labelAdmin As Global.TCAdmin.SDK.Web.UI.Label
        Dim hyperLinkAdmin As Global.TCAdmin.SDK.Web.UI.HyperLink
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                    <tr>" & vbCrLf & "                        <td class=""FieldName"">" & vbCrLf & "                            "))
        labelAdmin = Me.__BuildControlLabelWebAdmin()
        __parser.AddParsedSubObject(labelAdmin)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                        <td class=""FieldValue"">" & vbCrLf & "                            "))
        hyperLinkAdmin = Me.__BuildControlHyperLinkWebAdmin()
        __parser.AddParsedSubObject(hyperLinkAdmin)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                "))
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLabelServiceStatus() As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Label
        __ctrl = New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelServiceStatus = __ctrl
        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelServiceStatus"
        __ctrl.EnableViewState = False
        __ctrl.Text = "Status:"
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLabelServiceStatusDisplay() As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Label
        __ctrl = New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelServiceStatusDisplay = __ctrl
        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelServiceStatusDisplay"
        __ctrl.EnumAssembly = "TCAdmin.SDK"
        __ctrl.EnumType = "TCAdmin.SDK.Resources.Objects.ServiceStatus"
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control21() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldName")
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                    "))
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlImageStart() As Global.TCAdmin.SDK.Web.UI.Image
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Image
        __ctrl = New Global.TCAdmin.SDK.Web.UI.Image()
        Me.ImageStart = __ctrl
        __ctrl.SkinID = "ImageStart"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "ImageStart"
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLabelStart() As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Label
        __ctrl = New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelStart = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelStart"
        __ctrl.Text = "Start"
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLinkButtonStart() As Global.TCAdmin.SDK.Web.UI.LinkButton
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.LinkButton
        __ctrl = New Global.TCAdmin.SDK.Web.UI.LinkButton()
        Me.LinkButtonStart = __ctrl
        __ctrl.SkinID = "LinkButton"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LinkButtonStart"
        __ctrl.CommandName = "Start"
        __ctrl.DisableOnSubmit = False
        Dim imageStartButton As Global.TCAdmin.SDK.Web.UI.Image = Me.__BuildControlImageStart()
        Dim labelStartButton As Global.TCAdmin.SDK.Web.UI.Label
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(imageStartButton)
        labelStartButton = Me.__BuildControlLabelStart()
        __parser.AddParsedSubObject(labelStartButton)
        RemoveHandler __ctrl.Click, AddressOf Me.LinkButtonClick
        AddHandler __ctrl.Click, AddressOf Me.LinkButtonClick
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlImage1() As Global.TCAdmin.SDK.Web.UI.Image
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Image
        __ctrl = New Global.TCAdmin.SDK.Web.UI.Image()
        Me.Image1 = __ctrl
        __ctrl.SkinID = "ImageRestart"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "Image1"
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLabelRestart() As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Label
        __ctrl = New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelRestart = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelRestart"
        __ctrl.Text = "Restart"
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLinkButtonRestart() As Global.TCAdmin.SDK.Web.UI.LinkButton
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.LinkButton
        __ctrl = New Global.TCAdmin.SDK.Web.UI.LinkButton()
        Me.LinkButtonRestart = __ctrl
        __ctrl.SkinID = "LinkButton"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LinkButtonRestart"
        __ctrl.CommandName = "Restart"
        __ctrl.DisableOnSubmit = False
        Dim imageRestartButton As Global.TCAdmin.SDK.Web.UI.Image = Me.__BuildControlImage1()
        Dim labelRestartButton As Global.TCAdmin.SDK.Web.UI.Label
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(imageRestartButton)
        labelRestartButton = Me.__BuildControlLabelRestart()
        __parser.AddParsedSubObject(labelRestartButton)
        RemoveHandler __ctrl.Click, AddressOf Me.LinkButtonClick
        AddHandler __ctrl.Click, AddressOf Me.LinkButtonClick
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlImage2() As Global.TCAdmin.SDK.Web.UI.Image
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Image
        __ctrl = New Global.TCAdmin.SDK.Web.UI.Image()
        Me.Image2 = __ctrl
        __ctrl.SkinID = "ImageStop"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "Image2"
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLabelStop() As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Label
        __ctrl = New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelStop = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelStop"
        __ctrl.Text = "Stop"
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLinkButtonStop() As Global.TCAdmin.SDK.Web.UI.LinkButton
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.LinkButton
        __ctrl = New Global.TCAdmin.SDK.Web.UI.LinkButton()
        Me.LinkButtonStop = __ctrl
        __ctrl.SkinID = "LinkButton"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LinkButtonStop"
        __ctrl.CommandName = "Stop"
        __ctrl.DisableOnSubmit = False
        Dim imageStopButton As Global.TCAdmin.SDK.Web.UI.Image = Me.__BuildControlImage2()
        Dim labelStopButton As Global.TCAdmin.SDK.Web.UI.Label
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(imageStopButton)
        labelStopButton = Me.__BuildControlLabelStop()
        __parser.AddParsedSubObject(labelStopButton)
        RemoveHandler __ctrl.Click, AddressOf Me.LinkButtonClick
        AddHandler __ctrl.Click, AddressOf Me.LinkButtonClick
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control22() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldValue")
        Dim buttonStart As Global.TCAdmin.SDK.Web.UI.LinkButton
        Dim buttonRestart As Global.TCAdmin.SDK.Web.UI.LinkButton
        Dim buttonStop As Global.TCAdmin.SDK.Web.UI.LinkButton
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                        "))
        buttonStart = Me.__BuildControlLinkButtonStart()
        __parser.AddParsedSubObject(buttonStart)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                        "))
        buttonRestart = Me.__BuildControlLinkButtonRestart()
        __parser.AddParsedSubObject(buttonRestart)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                        "))
        buttonStop = Me.__BuildControlLinkButtonStop()
        __parser.AddParsedSubObject(buttonStop)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                    "))
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control20(ByVal __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCellCollection)
        Dim cellName As Global.System.Web.UI.HtmlControls.HtmlTableCell = Me.__BuildControl__control21()
        __ctrl.Add(cellName)
        Dim cellValue As Global.System.Web.UI.HtmlControls.HtmlTableCell = Me.__BuildControl__control22()
        __ctrl.Add(cellValue)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlTRServiceCommands() As Global.System.Web.UI.HtmlControls.HtmlTableRow
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableRow
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableRow()
        Me.TRServiceCommands = __ctrl
        __ctrl.ID = "TRServiceCommands"
        Me.__BuildControl__control20(__ctrl.Cells)
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlRecordInformation1() As Global.ASP.interface_base_usercontrols_recordinformation_ascx
        Dim __ctrl As Global.ASP.interface_base_usercontrols_recordinformation_ascx
        __ctrl = New Global.ASP.interface_base_usercontrols_recordinformation_ascx()
        Me.RecordInformation1 = __ctrl
        __ctrl.InitializeAsUserControl(Me.Page)
        __ctrl.ID = "RecordInformation1"
        __ctrl.Visible = False
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlButtonSaveService() As Global.TCAdmin.SDK.Web.UI.Button
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Button
        __ctrl = New Global.TCAdmin.SDK.Web.UI.Button()
        Me.ButtonSaveService = __ctrl
        __ctrl.SkinID = "SaveButton"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "ButtonSaveService"
        __ctrl.EnableViewState = False
        __ctrl.Text = "Save"
        __ctrl.DefaultButton = True
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control25() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "Centered")
        __ctrl.ColSpan = 2
        Dim buttonSave As Global.TCAdmin.SDK.Web.UI.Button
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                        "))
        buttonSave = Me.__BuildControlButtonSaveService()
        __parser.AddParsedSubObject(buttonSave)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                    "))
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control24(ByVal __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCellCollection)
        Dim cellSave As Global.System.Web.UI.HtmlControls.HtmlTableCell = Me.__BuildControl__control25()
        __ctrl.Add(cellSave)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control23() As Global.System.Web.UI.HtmlControls.HtmlTableRow
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableRow
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableRow()
        __ctrl.Visible = False
        Me.__BuildControl__control24(__ctrl.Cells)
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlMessage1() As Global.TCAdmin.SDK.Web.UI.Message
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Message
        __ctrl = New Global.TCAdmin.SDK.Web.UI.Message()
        Me.Message1 = __ctrl
        __ctrl.SkinID = "Message"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "Message1"
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                        "))
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlPanelServiceInfo() As Global.TCAdmin.SDK.Web.UI.Panel
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Panel
        __ctrl = New Global.TCAdmin.SDK.Web.UI.Panel()
        Me.PanelServiceInfo = __ctrl
        __ctrl.SkinID = "Panel"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "PanelServiceInfo"
        Dim placeHolderOwner As Global.TCAdmin.SDK.Web.UI.PlaceHolder
        Dim recordInformation As Global.ASP.interface_base_usercontrols_recordinformation_ascx
        Dim rowSave As Global.System.Web.UI.HtmlControls.HtmlTableRow
        Dim message As Global.TCAdmin.SDK.Web.UI.Message
        Dim placeHolderUnique As Global.TCAdmin.SDK.Web.UI.PlaceHolder
        Dim labelConnection As Global.TCAdmin.SDK.Web.UI.Label
        Dim labelConnectionDisplay As Global.TCAdmin.SDK.Web.UI.Label
        Dim hyperLinkConnection As Global.TCAdmin.SDK.Web.UI.HyperLink
        Dim placeHolderAdmin As Global.TCAdmin.SDK.Web.UI.PlaceHolder
        Dim labelStatus As Global.TCAdmin.SDK.Web.UI.Label
        Dim labelStatusDisplay As Global.TCAdmin.SDK.Web.UI.Label
        Dim rowCommands As Global.System.Web.UI.HtmlControls.HtmlTableRow
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(0, 299, True))
        placeHolderOwner = Me.__BuildControlPlaceHolderOwnerInfo()
        __parser.AddParsedSubObject(placeHolderOwner)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                "))
        placeHolderUnique = Me.__BuildControlPlaceHolderUniqueId()
        __parser.AddParsedSubObject(placeHolderUnique)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                <tr>" & vbCrLf & "                    <td class=""FieldName"">" & vbCrLf & "                        "))
        labelConnection = Me.__BuildControlLabelConnectionInfo()
        __parser.AddParsedSubObject(labelConnection)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                    <td class=""FieldValue"">" & vbCrLf & "                        "))
        labelConnectionDisplay = Me.__BuildControlLabelConnectionInfoDisplay()
        __parser.AddParsedSubObject(labelConnectionDisplay)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                        "))
        hyperLinkConnection = Me.__BuildControlHyperLinkConnectionInfoDisplay()
        __parser.AddParsedSubObject(hyperLinkConnection)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "                "))
        placeHolderAdmin = Me.__BuildControlPlaceHolderWebAdmin()
        __parser.AddParsedSubObject(placeHolderAdmin)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                <tr>" & vbCrLf & "                    <td class=""FieldName"">" & vbCrLf & "                        "))
        labelStatus = Me.__BuildControlLabelServiceStatus()
        __parser.AddParsedSubObject(labelStatus)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                    <td class=""FieldValue"">" & vbCrLf & "                        "))
        labelStatusDisplay = Me.__BuildControlLabelServiceStatusDisplay()
        __parser.AddParsedSubObject(labelStatusDisplay)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "                "))
        rowCommands = Me.__BuildControlTRServiceCommands()
        __parser.AddParsedSubObject(rowCommands)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                "))
        recordInformation = Me.__BuildControlRecordInformation1()
        __parser.AddParsedSubObject(recordInformation)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                <tr>" & vbCrLf & "                    <td class=""TCAdmin_MediumVerticalSpacer"" colspan=""2"">" & vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "                "))
        rowSave = Me.__BuildControl__control23()
        __parser.AddParsedSubObject(rowSave)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                <tr>" & vbCrLf & "                    <td class=""Centered TCAdmin_VerticalSpacer"" colspan=""2"">" & vbCrLf & "                        "))
        message = Me.__BuildControlMessage1()
        __parser.AddParsedSubObject(message)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "            </table>" & vbCrLf & "                </div>" & vbCrLf & "            "))
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlPageViewServiceInfo() As Global.Telerik.Web.UI.RadPageView
        Dim __ctrl As Global.Telerik.Web.UI.RadPageView
        __ctrl = New Global.Telerik.Web.UI.RadPageView()
        Me.PageViewServiceInfo = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "PageViewServiceInfo"
        Dim panelInfo As Global.TCAdmin.SDK.Web.UI.Panel
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "            "))
        panelInfo = Me.__BuildControlPanelServiceInfo()
        __parser.AddParsedSubObject(panelInfo)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        "))
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlPlaceHolderActions() As Global.TCAdmin.SDK.Web.UI.PlaceHolder
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.PlaceHolder
        __ctrl = New Global.TCAdmin.SDK.Web.UI.PlaceHolder()
        Me.PlaceHolderActions = __ctrl
        __ctrl.ID = "PlaceHolderActions"
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlPanelActions() As Global.TCAdmin.SDK.Web.UI.Panel
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Panel
        __ctrl = New Global.TCAdmin.SDK.Web.UI.Panel()
        Me.PanelActions = __ctrl
        __ctrl.SkinID = "Panel"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "PanelActions"
        Dim placeHolder As Global.TCAdmin.SDK.Web.UI.PlaceHolder
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(299, 285, True))
        placeHolder = Me.__BuildControlPlaceHolderActions()
        __parser.AddParsedSubObject(placeHolder)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                        <tr>" & vbCrLf & "                            <td class=""TCAdmin_VerticalSpacer"" colspan=""2"">" & vbCrLf & "                            </td>" & vbCrLf & "                        </tr>" & vbCrLf & "                    </table>" & vbCrLf & "                "))
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlPageViewServiceActions() As Global.Telerik.Web.UI.RadPageView
        Dim __ctrl As Global.Telerik.Web.UI.RadPageView
        __ctrl = New Global.Telerik.Web.UI.RadPageView()
        Me.PageViewServiceActions = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "PageViewServiceActions"
        Dim panel As Global.TCAdmin.SDK.Web.UI.Panel
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                "))
        panel = Me.__BuildControlPanelActions()
        __parser.AddParsedSubObject(panel)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        "))
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlRadMultiPageServiceHome() As Global.Telerik.Web.UI.RadMultiPage
        Dim __ctrl As Global.Telerik.Web.UI.RadMultiPage
        __ctrl = New Global.Telerik.Web.UI.RadMultiPage()
        Me.RadMultiPageServiceHome = __ctrl
        __ctrl.SkinID = "RadMultiPage"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "RadMultiPageServiceHome"
        __ctrl.SelectedIndex = 0
        Dim pageViewInfo As Global.Telerik.Web.UI.RadPageView
        Dim pageViewActions As Global.Telerik.Web.UI.RadPageView
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        "))
        pageViewInfo = Me.__BuildControlPageViewServiceInfo()
        __parser.AddParsedSubObject(pageViewInfo)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        "))
        pageViewActions = Me.__BuildControlPageViewServiceActions()
        __parser.AddParsedSubObject(pageViewActions)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "    "))
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlPanelContainer() As Global.TCAdmin.SDK.Web.UI.Panel
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Panel
        __ctrl = New Global.TCAdmin.SDK.Web.UI.Panel()
        Me.PanelContainer = __ctrl
        __ctrl.SkinID = "Panel"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "PanelContainer"
        __ctrl.IsHeaderContainer = True
        Dim tabStrip As Global.Telerik.Web.UI.RadTabStrip
        Dim multiPage As Global.Telerik.Web.UI.RadMultiPage
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "    <div class=""BottomBorder"">" & vbCrLf & "        "))
        tabStrip = Me.__BuildControlRadTabStripTeamSpeakServiceHome()
        __parser.AddParsedSubObject(tabStrip)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "    </div>" & vbCrLf & "    "))
        multiPage = Me.__BuildControlRadMultiPageServiceHome()
        __parser.AddParsedSubObject(multiPage)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf))
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControlTree(ByVal __ctrl As interface_gamehosting_usercontrols_teamspeakserviceinformation_ascx)
        __ctrl.DynamicTabsType = "TeamSpeakServiceInformation"
        __ctrl.DynamicTabsTabStrip = "RadTabStripTeamSpeakServiceHome"
        Dim ajaxManagerProxy As Global.Telerik.Web.UI.RadAjaxManagerProxy = Me.__BuildControlRadAjaxManagerProxy1()
        Dim panelContainerControl As Global.TCAdmin.SDK.Web.UI.Panel
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(ajaxManagerProxy)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf))
        panelContainerControl = Me.__BuildControlPanelContainer()
        __parser.AddParsedSubObject(panelContainerControl)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf))
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize()
        Me.SetStringResourcePointer(interface_gamehosting_usercontrols_teamspeakserviceinformation_ascx.__stringResource, 0)
        Me.__BuildControlTree(Me)
    End Sub
End Class
End Namespace
