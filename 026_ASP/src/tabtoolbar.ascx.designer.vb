Option Strict On
Option Explicit On


Namespace ASP
<System.Runtime.CompilerServices.CompilerGlobalScope()>
Public Class interface_base_usercontrols_tabtoolbar_ascx
    Inherits Global.Web.Base.TabToolBar

    Private Shared __initialized As Boolean

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Sub New()
        Me.AppRelativeVirtualPath = "~/Interface/Base/UserControls/TabToolBar.ascx"
        If Not __initialized Then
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
    Private Function __BuildControl__control3() As Global.Telerik.Web.UI.RadToolBarButton
        Dim button As New Global.Telerik.Web.UI.RadToolBarButton()
        button.SkinID = "TabToolBarSaveButton"
        button.ApplyStyleSheetSkin(Me.Page)
        button.Text = "Save"
        button.CommandName = "save"
        button.Value = "save"
        Return button
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control4() As Global.Telerik.Web.UI.RadToolBarButton
        Dim button As New Global.Telerik.Web.UI.RadToolBarButton()
        button.SkinID = "TabToolBarDeleteButton"
        button.ApplyStyleSheetSkin(Me.Page)
        button.Text = "Delete"
        button.CommandName = "delete"
        button.Value = "delete"
        Return button
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control5() As Global.Telerik.Web.UI.RadToolBarButton
        Dim button As New Global.Telerik.Web.UI.RadToolBarButton()
        button.SkinID = "TabToolBarCancelButton"
        button.ApplyStyleSheetSkin(Me.Page)
        button.Text = "Cancel"
        button.CommandName = "cancel"
        button.Value = "cancel"
        button.PostBack = False
        Return button
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control6() As Global.Telerik.Web.UI.RadToolBarDropDown
        Dim dropDown As New Global.Telerik.Web.UI.RadToolBarDropDown()
        dropDown.ApplyStyleSheetSkin(Me.Page)
        dropDown.OuterCssClass = "TCAdmin_RightToolBarIconsContainer"
        dropDown.CssClass = "TCAdmin_RightToolBarIcons"
        Return dropDown
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control2(ByVal __ctrl As Global.Telerik.Web.UI.RadToolBarItemCollection)
        Dim saveButton As Global.Telerik.Web.UI.RadToolBarButton = __BuildControl__control3()
        __ctrl.Add(saveButton)
        Dim deleteButton As Global.Telerik.Web.UI.RadToolBarButton = __BuildControl__control4()
        __ctrl.Add(deleteButton)
        Dim cancelButton As Global.Telerik.Web.UI.RadToolBarButton = __BuildControl__control5()
        __ctrl.Add(cancelButton)
        Dim iconsDropDown As Global.Telerik.Web.UI.RadToolBarDropDown = __BuildControl__control6()
        __ctrl.Add(iconsDropDown)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadToolBar1() As Global.Telerik.Web.UI.RadToolBar
        Dim toolBar As New Global.Telerik.Web.UI.RadToolBar()
        Me.RadToolBar1 = toolBar
        toolBar.ApplyStyleSheetSkin(Me.Page)
        toolBar.ID = "RadToolBar1"
        toolBar.Width = New System.Web.UI.WebControls.Unit(100.0R, System.Web.UI.WebControls.UnitType.Percentage)
        toolBar.OnClientButtonClicked = "TCAdmin.ToolBar.OnClientButtonClicked"
        toolBar.OnClientButtonClicking = "TCAdmin.ToolBar.OnClientButtonClicking"
        toolBar.EnableEmbeddedSkins = False
        toolBar.Skin = "TCAdmin"
        __BuildControl__control2(toolBar.Items)
        Return toolBar
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPanelMessageTarget() As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim panel As New System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.PanelMessageTarget = panel
        panel.ID = "PanelMessageTarget"
        CType(panel, System.Web.UI.IAttributeAccessor).SetAttribute("style", "width:0px;")
        Return panel
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPanelMessageRightTarget() As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim panel As New System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.PanelMessageRightTarget = panel
        CType(panel, System.Web.UI.IAttributeAccessor).SetAttribute("class", "TCAdmin_RightToolBarIcons")
        panel.ID = "PanelMessageRightTarget"
        CType(panel, System.Web.UI.IAttributeAccessor).SetAttribute("style", "width:0px;")
        Return panel
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlMessage1() As Global.TCAdmin.SDK.Web.UI.Message
        Dim message As New Global.TCAdmin.SDK.Web.UI.Message()
        Me.Message1 = message
        message.ApplyStyleSheetSkin(Me.Page)
        message.ID = "Message1"
        message.UseToolTip = True
        message.ToolTipRelativeTo = Global.Telerik.Web.UI.ToolTipRelativeDisplay.Element
        Return message
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPanelWrapper() As Global.TCAdmin.SDK.Web.UI.Panel
        Dim panel As New Global.TCAdmin.SDK.Web.UI.Panel()
        Me.PanelWrapper = panel
        panel.ApplyStyleSheetSkin(Me.Page)
        panel.ID = "PanelWrapper"
        CType(panel, System.Web.UI.IAttributeAccessor).SetAttribute("style", "position:relative;")
        Dim toolBar As Global.Telerik.Web.UI.RadToolBar
        Dim messageTarget As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim messageRightTarget As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim message As Global.TCAdmin.SDK.Web.UI.Message
        Dim parser As System.Web.UI.IParserAccessor = panel
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    "))
        toolBar = __BuildControlRadToolBar1()
        parser.AddParsedSubObject(toolBar)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    "))
        messageTarget = __BuildControlPanelMessageTarget()
        parser.AddParsedSubObject(messageTarget)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    <div class=""TCAdmin_RightToolBarIconsContainer"">"))
        messageRightTarget = __BuildControlPanelMessageRightTarget()
        parser.AddParsedSubObject(messageRightTarget)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl("</div>" & vbCrLf & "    "))
        message = __BuildControlMessage1()
        parser.AddParsedSubObject(message)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf))
        Return panel
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControlTree(ByVal __ctrl As interface_base_usercontrols_tabtoolbar_ascx)
        Dim panel As Global.TCAdmin.SDK.Web.UI.Panel = __BuildControlPanelWrapper()
        Dim parser As System.Web.UI.IParserAccessor = __ctrl
        parser.AddParsedSubObject(panel)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize()
        __BuildControlTree(Me)
    End Sub
End Class
End Namespace
