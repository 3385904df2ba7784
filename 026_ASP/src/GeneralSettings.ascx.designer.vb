Option Strict On
Option Explicit On

Namespace ASP
<System.Runtime.CompilerServices.CompilerGlobalScope()>
Public Class interface_base_usercontrols_generalsettings_ascx
    Inherits Global.Web.Base.GeneralSettings1

    Private Shared __initialized As Boolean
    Private Shared __stringResource As Object

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Sub New()
        Me.AppRelativeVirtualPath = "~/Interface/Base/UserControls/GeneralSettings.ascx"
        If Not __initialized Then
            __stringResource = Me.ReadStringResource()
            __initialized = True
        End If
    End Sub

    Protected ReadOnly Property Profile As System.Web.Profile.DefaultProfile
        Get
            Return CType(Me.Context.Profile, System.Web.Profile.DefaultProfile)
        End Get
    End Property

    Protected Overrides ReadOnly Property SupportAutoEvents As Boolean
        Get
            Return False
        End Get
    End Property

    Protected ReadOnly Property ApplicationInstance As Global.ASP.global_asax
        Get
            Return CType(Me.Context.ApplicationInstance, Global.ASP.global_asax)
        End Get
    End Property

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control4(ByVal __ctrl As Global.Telerik.Web.UI.SiteMapListLayoutSetting)
        __ctrl.RepeatColumns = 3
        __ctrl.AlignRows = True
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control3() As Global.Telerik.Web.UI.SiteMapLevelSetting
        Dim setting As New Global.Telerik.Web.UI.SiteMapLevelSetting()
        setting.Level = 0
        __BuildControl__control4(setting.ListLayout)
        Return setting
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control2(ByVal __ctrl As Global.Telerik.Web.UI.SiteMapLevelSettingCollection)
        Dim setting As Global.Telerik.Web.UI.SiteMapLevelSetting = __BuildControl__control3()
        __ctrl.Add(setting)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadSiteMap1() As Global.Telerik.Web.UI.RadSiteMap
        Dim siteMap As New Global.Telerik.Web.UI.RadSiteMap()
        RadSiteMap1 = siteMap
        siteMap.ApplyStyleSheetSkin(Me.Page)
        siteMap.ID = "RadSiteMap1"
        siteMap.ShowNodeLines = True
        siteMap.Skin = "TCAdmin"
        siteMap.EnableEmbeddedSkins = False
        __BuildControl__control2(siteMap.LevelSettings)
        Return siteMap
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlDivDetail() As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim div As New System.Web.UI.HtmlControls.HtmlGenericControl("div")
        DivDetail = div
        CType(div, System.Web.UI.IAttributeAccessor).SetAttribute("style", "display:block;margin-left:15px;")
        div.ID = "DivDetail"
        Dim siteMap As Global.Telerik.Web.UI.RadSiteMap
        Dim parser As System.Web.UI.IParserAccessor = div
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        "))
        siteMap = __BuildControlRadSiteMap1()
        parser.AddParsedSubObject(siteMap)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    "))
        Return div
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPanelContainer() As Global.TCAdmin.SDK.Web.UI.Panel
        Dim panel As New Global.TCAdmin.SDK.Web.UI.Panel()
        PanelContainer = panel
        panel.SkinID = "Panel"
        panel.ApplyStyleSheetSkin(Me.Page)
        panel.ID = "PanelContainer"
        panel.IsHeaderContainer = True
        Dim div As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim parser As System.Web.UI.IParserAccessor = panel
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    <div></div>" & vbCrLf & "    "))
        div = __BuildControlDivDetail()
        parser.AddParsedSubObject(div)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf))
        Return panel
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControlTree(ByVal __ctrl As interface_base_usercontrols_generalsettings_ascx)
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
