Option Strict On
Option Explicit On


Namespace ASP
<System.Runtime.CompilerServices.CompilerGlobalScope()>
Public Class interface_base_usercontrols_userdelete_ascx
    Inherits Global.Web.Base.UserDelete

    Private Shared __initialized As Boolean
    Private Shared __stringResource As Object

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Sub New()
        Me.AppRelativeVirtualPath = "~/Interface/Base/UserControls/UserDelete.ascx"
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
            Return CType(Me.Context.Profile,System.Web.Profile.DefaultProfile)
        End Get
    End Property

    Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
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
    Protected Shadows ReadOnly Property ApplicationInstance() As global_asax
        Get
            Return CType(Me.Context.ApplicationInstance,global_asax)
        End Get
    End Property

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTabUserInfo() As Global.Telerik.Web.UI.RadTab
        Dim tab As New Global.Telerik.Web.UI.RadTab()
        Me.TabUserInfo = tab
        tab.ApplyStyleSheetSkin(Me.Page)
        tab.Text = "Delete Confirmation"
        tab.PageViewID = "PageViewDeleteUserSummary"
        CType(tab, System.Web.UI.IAttributeAccessor).SetAttribute("ID", "TabUserInfo")
        Return tab
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control2(ByVal __ctrl As Global.Telerik.Web.UI.RadTabCollection)
        Dim tab As Global.Telerik.Web.UI.RadTab = __BuildControlTabUserInfo()
        __ctrl.Add(tab)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadTabStripDeleteUser() As Global.Telerik.Web.UI.RadTabStrip
        Dim tabStrip As New Global.Telerik.Web.UI.RadTabStrip()
        Me.RadTabStripDeleteUser = tabStrip
        tabStrip.SkinID = "RadTabStrip"
        tabStrip.ApplyStyleSheetSkin(Me.Page)
        tabStrip.ID = "RadTabStripDeleteUser"
        tabStrip.SelectedIndex = 0
        tabStrip.MultiPageID = "RadMultiPageDeleteUser"
        tabStrip.AutoPostBack = True
        __BuildControl__control2(tabStrip.Tabs)
        Return tabStrip
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTabToolBar1() As interface_base_usercontrols_tabtoolbar_ascx
        Dim toolBar As New interface_base_usercontrols_tabtoolbar_ascx()
        Me.TabToolBar1 = toolBar
        toolBar.InitializeAsUserControl(Me.Page)
        toolBar.ID = "TabToolBar1"
        Return toolBar
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelUserId() As Global.TCAdmin.SDK.Web.UI.Label
        Dim label As New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelUserId = label
        label.SkinID = "Label"
        label.ApplyStyleSheetSkin(Me.Page)
        label.ID = "LabelUserId"
        label.Text = "User:"
        label.EnableViewState = False
        Return label
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelUserIdDisplay() As Global.TCAdmin.SDK.Web.UI.Label
        Dim label As New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelUserIdDisplay = label
        label.SkinID = "Label"
        label.ApplyStyleSheetSkin(Me.Page)
        label.ID = "LabelUserIdDisplay"
        Return label
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPlaceHolderSummary() As Global.TCAdmin.SDK.Web.UI.PlaceHolder
        Dim placeHolder As New Global.TCAdmin.SDK.Web.UI.PlaceHolder()
        Me.PlaceHolderSummary = placeHolder
        placeHolder.ID = "PlaceHolderSummary"
        Return placeHolder
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelServices() As Global.TCAdmin.SDK.Web.UI.Label
        Dim label As New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelServices = label
        label.SkinID = "Label"
        label.ApplyStyleSheetSkin(Me.Page)
        label.ID = "LabelServices"
        label.EnableViewState = False
        label.Text = "Services"
        Return label
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPlaceHolderServicesHeader() As Global.TCAdmin.SDK.Web.UI.PlaceHolder
        Dim placeHolder As New Global.TCAdmin.SDK.Web.UI.PlaceHolder()
        Me.PlaceHolderServicesHeader = placeHolder
        placeHolder.ID = "PlaceHolderServicesHeader"
        Dim label As Global.TCAdmin.SDK.Web.UI.Label
        Dim parser As System.Web.UI.IParserAccessor = placeHolder
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(3952, 270, True))
        label = __BuildControlLabelServices()
        parser.AddParsedSubObject(label)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                    <tr>" & vbCrLf & "                        <td class=""TCAdmin_VerticalSpacer"" colspan=""2"">" & vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf))
        Return placeHolder
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control3(ByVal __ctrl As System.Web.UI.Control)
        Dim parser As System.Web.UI.IParserAccessor = __ctrl
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        "))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control5() As Global.TCAdmin.SDK.Web.UI.HyperLink
        Dim link As New Global.TCAdmin.SDK.Web.UI.HyperLink()
        link.TemplateControl = Me
        link.SkinID = "HyperLink"
        link.ApplyStyleSheetSkin(Me.Page)
        link.ID = "HyperLinkUserService"
        link.Target = "_blank"
        AddHandler link.DataBinding, AddressOf __DataBinding__control5
        Return link
    End Function

    Public Sub __DataBinding__control5(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim link As Global.TCAdmin.SDK.Web.UI.HyperLink = CType(sender, Global.TCAdmin.SDK.Web.UI.HyperLink)
        Dim container As System.Web.UI.WebControls.RepeaterItem = CType(link.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        link.Text = System.Convert.ToString(System.Web.UI.DataBinder.Eval(container, "DataItem.Name"), System.Globalization.CultureInfo.CurrentCulture)
        link.NavigateUrl = System.Convert.ToString(System.Web.UI.DataBinder.Eval(container, "DataItem.Url"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control4(ByVal __ctrl As System.Web.UI.Control)
        Dim link As Global.TCAdmin.SDK.Web.UI.HyperLink
        Dim parser As System.Web.UI.IParserAccessor = __ctrl
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                            <tr>" & vbCrLf & "                                <td class=""FieldName""></td>" & vbCrLf & "                                <td class=""FieldValue"">" & vbCrLf & "                                    "))
        link = __BuildControl__control5()
        parser.AddParsedSubObject(link)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                </td>                                " & vbCrLf & "                            </tr>" & vbCrLf & "                        "))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRepeaterServices() As System.Web.UI.WebControls.Repeater
        Dim repeater As New System.Web.UI.WebControls.Repeater()
        Me.RepeaterServices = repeater
        repeater.HeaderTemplate = New System.Web.UI.CompiledTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf __BuildControl__control3))
        repeater.ItemTemplate = New System.Web.UI.CompiledTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf __BuildControl__control4))
        repeater.ID = "RepeaterServices"
        Return repeater
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPageViewDeleteUserSummary() As Global.Telerik.Web.UI.RadPageView
        Dim pageView As New Global.Telerik.Web.UI.RadPageView()
        Me.PageViewDeleteUserSummary = pageView
        pageView.SkinID = "RadPageView"
        pageView.ApplyStyleSheetSkin(Me.Page)
        pageView.ID = "PageViewDeleteUserSummary"
        Dim labelUser, labelUserDisplay As Global.TCAdmin.SDK.Web.UI.Label
        Dim summary, servicesHeader As Global.TCAdmin.SDK.Web.UI.PlaceHolder
        Dim services As System.Web.UI.WebControls.Repeater
        Dim parser As System.Web.UI.IParserAccessor = pageView
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(4222, 332, True))
        labelUser = __BuildControlLabelUserId()
        parser.AddParsedSubObject(labelUser)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                        <td class=""FieldValue"">" & vbCrLf & "                            "))
        labelUserDisplay = __BuildControlLabelUserIdDisplay()
        parser.AddParsedSubObject(labelUserDisplay)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                    "))
        summary = __BuildControlPlaceHolderSummary()
        parser.AddParsedSubObject(summary)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf))
        servicesHeader = __BuildControlPlaceHolderServicesHeader()
        parser.AddParsedSubObject(servicesHeader)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                    "))
        services = __BuildControlRepeaterServices()
        parser.AddParsedSubObject(services)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                    <tr>" & vbCrLf & "                        <td class=""TCAdmin_VerticalSpacer"" colspan=""2"">" & vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                </table>" & vbCrLf & "            "))
        Return pageView
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadMultiPageDeleteUser() As Global.Telerik.Web.UI.RadMultiPage
        Dim multiPage As New Global.Telerik.Web.UI.RadMultiPage()
        Me.RadMultiPageDeleteUser = multiPage
        multiPage.SkinID = "RadMultiPage"
        multiPage.ApplyStyleSheetSkin(Me.Page)
        multiPage.ID = "RadMultiPageDeleteUser"
        multiPage.SelectedIndex = 0
        Dim pageView As Global.Telerik.Web.UI.RadPageView
        Dim parser As System.Web.UI.IParserAccessor = multiPage
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "            "))
        pageView = __BuildControlPageViewDeleteUserSummary()
        parser.AddParsedSubObject(pageView)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        "))
        Return multiPage
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPanelContainer() As Global.TCAdmin.SDK.Web.UI.Panel
        Dim panel As New Global.TCAdmin.SDK.Web.UI.Panel()
        Me.PanelContainer = panel
        panel.SkinID = "Panel"
        panel.ApplyStyleSheetSkin(Me.Page)
        panel.ID = "PanelContainer"
        panel.IsHeaderContainer = True
        Dim tabStrip As Global.Telerik.Web.UI.RadTabStrip
        Dim toolBar As interface_base_usercontrols_tabtoolbar_ascx
        Dim multiPage As Global.Telerik.Web.UI.RadMultiPage
        Dim parser As System.Web.UI.IParserAccessor = panel
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    <div>" & vbCrLf & "        "))
        tabStrip = __BuildControlRadTabStripDeleteUser()
        parser.AddParsedSubObject(tabStrip)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        "))
        toolBar = __BuildControlTabToolBar1()
        parser.AddParsedSubObject(toolBar)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    </div>" & vbCrLf & "    <div style=""display:block;"">" & vbCrLf & "        "))
        multiPage = __BuildControlRadMultiPageDeleteUser()
        parser.AddParsedSubObject(multiPage)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    </div>" & vbCrLf))
        Return panel
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControlTree(ByVal __ctrl As interface_base_usercontrols_userdelete_ascx)
        __ctrl.DynamicTabsType = "UserDelete"
        __ctrl.DynamicTabsTabStrip = "RadTabStripDeleteUser"
        Dim panel As Global.TCAdmin.SDK.Web.UI.Panel = __BuildControlPanelContainer()
        Dim parser As System.Web.UI.IParserAccessor = __ctrl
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
