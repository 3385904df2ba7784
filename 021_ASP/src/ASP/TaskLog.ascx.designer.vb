Option Strict On
Option Explicit On

Imports System.Web.UI
Imports System.Web.UI.WebControls

Namespace ASP
<Global.System.Runtime.CompilerServices.CompilerGlobalScope()>
Public Class interface_taskscheduler_usercontrols_tasklog_ascx
    Inherits Global.Web.TaskScheduler.TaskLog1

    Private Shared __initialized As Boolean

    Private Shared __stringResource As Object

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Public Sub New()
        MyBase.New()
        Me.AppRelativeVirtualPath = "~/Interface/TaskScheduler/UserControls/TaskLog.ascx"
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
            Return False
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
            Return CType(Me.Context.ApplicationInstance, Global.ASP.global_asax)
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTabToolBar1() As interface_base_usercontrols_tabtoolbar_ascx
        Dim __ctrl As interface_base_usercontrols_tabtoolbar_ascx = New interface_base_usercontrols_tabtoolbar_ascx()
        Me.TabToolBar1 = __ctrl
        __ctrl.InitializeAsUserControl(Me.Page)
        __ctrl.ID = "TabToolBar1"
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control3() As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Label = New Global.TCAdmin.SDK.Web.UI.Label()
        __ctrl.TemplateControl = Me
        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelTaskName"
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control3
        Return __ctrl
    End Function

    Public Sub __DataBinding__control3(ByVal sender As Object, ByVal e As Global.System.EventArgs)
        Dim target As Global.TCAdmin.SDK.Web.UI.Label = CType(sender, Global.TCAdmin.SDK.Web.UI.Label)
        Dim Container As RepeaterItem = CType(target.BindingContainer, RepeaterItem)
        target.Text = Global.System.Convert.ToString(Task.Name, Global.System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control2(ByVal __ctrl As Control)
        Dim __ctrl1 As Global.TCAdmin.SDK.Web.UI.Label
        Dim __parser As IParserAccessor = __ctrl
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(1678, 264, True))
        __ctrl1 = Me.__BuildControl__control3()
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "            "))
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control5() As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Label = New Global.TCAdmin.SDK.Web.UI.Label()
        __ctrl.TemplateControl = Me
        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelTaskStepName"
        __ctrl.EnableViewState = True
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control5
        Return __ctrl
    End Function

    Public Sub __DataBinding__control5(ByVal sender As Object, ByVal e As Global.System.EventArgs)
        Dim target As Global.TCAdmin.SDK.Web.UI.Label = CType(sender, Global.TCAdmin.SDK.Web.UI.Label)
        Dim Container As RepeaterItem = CType(target.BindingContainer, RepeaterItem)
        target.Text = Global.System.Convert.ToString(DataBinder.Eval(Container, "DataItem.Name"), Global.System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control6() As DataBoundLiteralControl
        Dim __ctrl As DataBoundLiteralControl = New DataBoundLiteralControl(2, 1)
        __ctrl.TemplateControl = Me
        __ctrl.SetStaticString(1, vbCrLf & "                        ")
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control6
        Return __ctrl
    End Function

    Public Sub __DataBind__control6(ByVal sender As Object, ByVal e As Global.System.EventArgs)
        Dim target As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
        Dim Container As RepeaterItem = CType(target.BindingContainer, RepeaterItem)
        target.SetDataBoundString(0, Global.System.Convert.ToString(DataBinder.Eval(Container, "DataItem.LogHtmlWithDate"), Global.System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control7() As DataBoundLiteralControl
        Dim __ctrl As DataBoundLiteralControl = New DataBoundLiteralControl(2, 1)
        __ctrl.TemplateControl = Me
        __ctrl.SetStaticString(1, vbCrLf & "                        ")
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control7
        Return __ctrl
    End Function

    Public Sub __DataBind__control7(ByVal sender As Object, ByVal e As Global.System.EventArgs)
        Dim target As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
        Dim Container As RepeaterItem = CType(target.BindingContainer, RepeaterItem)
        target.SetDataBoundString(0, Global.System.Convert.ToString(DataBinder.Eval(Container, "DataItem.DebugLogHtmlWithDate"), Global.System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control4(ByVal __ctrl As Control)
        Dim __ctrl1 As Global.TCAdmin.SDK.Web.UI.Label = Me.__BuildControl__control5()
        Dim __ctrl2, __ctrl3 As DataBoundLiteralControl
        Dim __parser As IParserAccessor = __ctrl
        __parser.AddParsedSubObject(__ctrl1)
        __ctrl2 = Me.__BuildControl__control6()
        __parser.AddParsedSubObject(__ctrl2)
        __ctrl3 = Me.__BuildControl__control7()
        __parser.AddParsedSubObject(__ctrl3)
        __ctrl.SetRenderMethodDelegate(New RenderMethod(AddressOf Me.__Render__control4))
    End Sub

    Private Sub __Render__control4(ByVal __w As HtmlTextWriter, ByVal parameterContainer As Control)
        __w.Write(vbCrLf & "                <tr class=""TCAdmin_GridRow"">" & vbCrLf & "                    <td colspan=""2"">" & vbCrLf & "                        <div>")
        parameterContainer.Controls(0).RenderControl(__w)
        __w.Write("</div>" & vbCrLf & "                        ")
        If Me.Request.QueryString("debuglog") = "0" Or Not (Global.TCAdmin.SDK.Web.Session.GetCurrentUser().UserType = Global.TCAdmin.SDK.Objects.UserType.Reseller) Then
            parameterContainer.Controls(1).RenderControl(__w)
        Else
            parameterContainer.Controls(2).RenderControl(__w)
        End If
        __w.Write(vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "            ")
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control9() As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Label = New Global.TCAdmin.SDK.Web.UI.Label()
        __ctrl.TemplateControl = Me
        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelTaskStepName"
        __ctrl.EnableViewState = True
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control9
        Return __ctrl
    End Function

    Public Sub __DataBinding__control9(ByVal sender As Object, ByVal e As Global.System.EventArgs)
        Dim target As Global.TCAdmin.SDK.Web.UI.Label = CType(sender, Global.TCAdmin.SDK.Web.UI.Label)
        Dim Container As RepeaterItem = CType(target.BindingContainer, RepeaterItem)
        target.Text = Global.System.Convert.ToString(DataBinder.Eval(Container, "DataItem.Name"), Global.System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control10() As DataBoundLiteralControl
        Dim __ctrl As DataBoundLiteralControl = New DataBoundLiteralControl(2, 1)
        __ctrl.TemplateControl = Me
        __ctrl.SetStaticString(1, vbCrLf & "                        ")
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control10
        Return __ctrl
    End Function

    Public Sub __DataBind__control10(ByVal sender As Object, ByVal e As Global.System.EventArgs)
        Dim target As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
        Dim Container As RepeaterItem = CType(target.BindingContainer, RepeaterItem)
        target.SetDataBoundString(0, Global.System.Convert.ToString(DataBinder.Eval(Container, "DataItem.LogHtmlWithDate"), Global.System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control11() As DataBoundLiteralControl
        Dim __ctrl As DataBoundLiteralControl = New DataBoundLiteralControl(2, 1)
        __ctrl.TemplateControl = Me
        __ctrl.SetStaticString(1, vbCrLf & "                        ")
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control11
        Return __ctrl
    End Function

    Public Sub __DataBind__control11(ByVal sender As Object, ByVal e As Global.System.EventArgs)
        Dim target As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
        Dim Container As RepeaterItem = CType(target.BindingContainer, RepeaterItem)
        target.SetDataBoundString(0, Global.System.Convert.ToString(DataBinder.Eval(Container, "DataItem.DebugLogHtmlWithDate"), Global.System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control8(ByVal __ctrl As Control)
        Dim __ctrl1 As Global.TCAdmin.SDK.Web.UI.Label = Me.__BuildControl__control9()
        Dim __ctrl2, __ctrl3 As DataBoundLiteralControl
        Dim __parser As IParserAccessor = __ctrl
        __parser.AddParsedSubObject(__ctrl1)
        __ctrl2 = Me.__BuildControl__control10()
        __parser.AddParsedSubObject(__ctrl2)
        __ctrl3 = Me.__BuildControl__control11()
        __parser.AddParsedSubObject(__ctrl3)
        __ctrl.SetRenderMethodDelegate(New RenderMethod(AddressOf Me.__Render__control8))
    End Sub

    Private Sub __Render__control8(ByVal __w As HtmlTextWriter, ByVal parameterContainer As Control)
        __w.Write(vbCrLf & "                <tr class=""TCAdmin_GridAlternatingRow"">" & vbCrLf & "                    <td colspan=""2"">" & vbCrLf & "                        <div>")
        parameterContainer.Controls(0).RenderControl(__w)
        __w.Write("</div>" & vbCrLf & "                        ")
        If Me.Request.QueryString("debuglog") = "0" Or Not (Global.TCAdmin.SDK.Web.Session.GetCurrentUser().UserType = Global.TCAdmin.SDK.Objects.UserType.Reseller) Then
            parameterContainer.Controls(1).RenderControl(__w)
        Else
            parameterContainer.Controls(2).RenderControl(__w)
        End If
        __w.Write(vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "            ")
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control12(ByVal __ctrl As Control)
        Dim __parser As IParserAccessor = __ctrl
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                </table>" & vbCrLf & "            "))
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRepeaterTaskLog() As Repeater
        Dim __ctrl As Repeater = New Repeater()
        Me.RepeaterTaskLog = __ctrl
        __ctrl.HeaderTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf Me.__BuildControl__control2))
        __ctrl.ItemTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf Me.__BuildControl__control4))
        __ctrl.AlternatingItemTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf Me.__BuildControl__control8))
        __ctrl.FooterTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf Me.__BuildControl__control12))
        __ctrl.ID = "RepeaterTaskLog"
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
        Dim __ctrl1 As interface_base_usercontrols_tabtoolbar_ascx
        Dim __ctrl2 As Repeater
        Dim __parser As IParserAccessor = __ctrl
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    <div>" & vbCrLf & "        "))
        __ctrl1 = Me.__BuildControlTabToolBar1()
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    </div>" & vbCrLf & "    <div style=""display:block;"">" & vbCrLf & "        "))
        __ctrl2 = Me.__BuildControlRepeaterTaskLog()
        __parser.AddParsedSubObject(__ctrl2)
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    </div>" & vbCrLf))
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControlTree(ByVal __ctrl As interface_taskscheduler_usercontrols_tasklog_ascx)
        Dim __ctrl1 As Global.TCAdmin.SDK.Web.UI.Panel = Me.__BuildControlPanelContainer()
        Dim __parser As IParserAccessor = __ctrl
        __parser.AddParsedSubObject(__ctrl1)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize()
        Me.SetStringResourcePointer(__stringResource, 0)
        Me.__BuildControlTree(Me)
    End Sub
End Class
End Namespace
