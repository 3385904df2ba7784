Option Strict On
Option Explicit On

Namespace ASP
<System.Runtime.CompilerServices.CompilerGlobalScope()>
Public Class interface_base_usercontrols_home_ascx
    Inherits Global.Web.Base.Home1

    Private Shared __initialized As Boolean

    Private Shared __stringResource As Object

    <DebuggerNonUserCode()>
    Public Sub New()
        MyBase.New()
        Me.AppRelativeVirtualPath = "~/Interface/Base/UserControls/Home.ascx"
        If Not __initialized Then
            __stringResource = Me.ReadStringResource()
            __initialized = True
        End If
    End Sub

    Protected ReadOnly Property Profile() As System.Web.Profile.DefaultProfile
        Get
            Dim result As System.Web.Profile.DefaultProfile = CType(Me.Context.Profile, System.Web.Profile.DefaultProfile)
            Return result
        End Get
    End Property

    Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
        Get
            Dim result As Boolean = False
            Return result
        End Get
    End Property

    Protected ReadOnly Property ApplicationInstance() As global_asax
        Get
            Dim result As global_asax = CType(Me.Context.ApplicationInstance, global_asax)
            Return result
        End Get
    End Property

    <DebuggerNonUserCode()>
    Private Function __BuildControlWidgetContainerHome() As interface_base_usercontrols_widgetcontainer_ascx
        Dim control As New interface_base_usercontrols_widgetcontainer_ascx()
        WidgetContainerHome = control
        control.InitializeAsUserControl(Me.Page)
        control.ID = "WidgetContainerHome"
        Return control
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlDivDetail() As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim control As New System.Web.UI.HtmlControls.HtmlGenericControl("div")
        DivDetail = control
        CType(control, System.Web.UI.IAttributeAccessor).SetAttribute("style", "overflow:hidden")
        control.ID = "DivDetail"
        Dim widgetContainer As interface_base_usercontrols_widgetcontainer_ascx
        Dim parser As System.Web.UI.IParserAccessor = control
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    "))
        widgetContainer = __BuildControlWidgetContainerHome()
        parser.AddParsedSubObject(widgetContainer)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf))
        Return control
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlPanelContainer() As Global.TCAdmin.SDK.Web.UI.Panel
        Dim control As New Global.TCAdmin.SDK.Web.UI.Panel()
        PanelContainer = control
        control.SkinID = "Panel"
        control.ApplyStyleSheetSkin(Me.Page)
        control.ID = "PanelContainer"
        control.IsHeaderContainer = True
        Dim divDetailControl As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim parser As System.Web.UI.IParserAccessor = control
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "<div></div>" & vbCrLf))
        divDetailControl = __BuildControlDivDetail()
        parser.AddParsedSubObject(divDetailControl)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf))
        Return control
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControlTree(ByVal __ctrl As interface_base_usercontrols_home_ascx)
        Dim panel As Global.TCAdmin.SDK.Web.UI.Panel = __BuildControlPanelContainer()
        Dim parser As System.Web.UI.IParserAccessor = __ctrl
        parser.AddParsedSubObject(panel)
    End Sub

    <DebuggerNonUserCode()>
    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize()
        Me.SetStringResourcePointer(__stringResource, 0)
        __BuildControlTree(Me)
    End Sub
End Class
End Namespace
