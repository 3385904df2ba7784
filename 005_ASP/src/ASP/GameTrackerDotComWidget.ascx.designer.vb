Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls

Namespace ASP
<System.Runtime.CompilerServices.CompilerGlobalScope()>
Public Class interface_gamehosting_usercontrols_widgets_gametrackerdotcomwidget_ascx
    Inherits Global.Web.GameHosting.GameTrackerDotComWidget

    Private Shared __initialized As Boolean

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Sub New()
        Me.AppRelativeVirtualPath = "~/Interface/GameHosting/UserControls/Widgets/GameTrackerDotComWidget.ascx"
        If Not __initialized Then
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
            Return CType(Me.Context.Profile, System.Web.Profile.DefaultProfile)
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
            Return CType(Me.Context.ApplicationInstance, global_asax)
        End Get
    End Property

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelSettingsLegend() As TCAdmin.SDK.Web.UI.Label
        Dim control As New TCAdmin.SDK.Web.UI.Label()
        LabelSettingsLegend = control
        control.ApplyStyleSheetSkin(Me.Page)
        control.ID = "LabelSettingsLegend"
        control.EnableViewState = False
        control.Text = "General"
        Return control
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelServiceId() As TCAdmin.SDK.Web.UI.Label
        Dim control As New TCAdmin.SDK.Web.UI.Label()
        LabelServiceId = control
        control.ApplyStyleSheetSkin(Me.Page)
        control.ID = "LabelServiceId"
        control.EnableViewState = False
        control.Text = "Service:"
        Return control
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlDropDownListServices() As TCAdmin.SDK.Web.UI.DropDownList
        Dim control As New TCAdmin.SDK.Web.UI.DropDownList()
        DropDownListServices = control
        control.SkinID = "DropDownList"
        control.ApplyStyleSheetSkin(Me.Page)
        control.ID = "DropDownListServices"
        control.DataTextField = "GameShortNameAndConnectionInfo"
        control.DataValueField = "UniqueServiceId"
        Return control
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelRefreshInterval() As TCAdmin.SDK.Web.UI.Label
        Dim control As New TCAdmin.SDK.Web.UI.Label()
        LabelRefreshInterval = control
        control.ApplyStyleSheetSkin(Me.Page)
        control.ID = "LabelRefreshInterval"
        control.EnableViewState = False
        control.Text = "Refresh Interval:"
        Return control
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlNumericTextBoxRefreshInterval() As TCAdmin.SDK.Web.UI.NumericTextBox
        Dim control As New TCAdmin.SDK.Web.UI.NumericTextBox()
        NumericTextBoxRefreshInterval = control
        control.SkinID = "NumericTextBoxUInt"
        control.ApplyStyleSheetSkin(Me.Page)
        control.ID = "NumericTextBoxRefreshInterval"
        Return control
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelCpuIntervalSeconds() As TCAdmin.SDK.Web.UI.Label
        Dim control As New TCAdmin.SDK.Web.UI.Label()
        LabelCpuIntervalSeconds = control
        control.ApplyStyleSheetSkin(Me.Page)
        control.ID = "LabelCpuIntervalSeconds"
        control.EnableViewState = False
        control.Text = "seconds"
        Return control
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGroupBoxGeneralSettings() As HtmlGenericControl
        Dim control As New HtmlGenericControl("fieldset")
        GroupBoxGeneralSettings = control
        control.ID = "GroupBoxGeneralSettings"
        CType(control, IAttributeAccessor).SetAttribute("style", "margin-top:4px")
        Dim parser As IParserAccessor = control
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        <legend>"))
        parser.AddParsedSubObject(__BuildControlLabelSettingsLegend())
        parser.AddParsedSubObject(New LiteralControl("</legend>" & vbCrLf & "        <table cellspacing=""0"" cellpadding=""2"" border=""0"">" & vbCrLf & "            <tr>" & vbCrLf & "                <td>"))
        parser.AddParsedSubObject(__BuildControlLabelServiceId())
        parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                <td>" & vbCrLf & "                    "))
        parser.AddParsedSubObject(__BuildControlDropDownListServices())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                </td>" & vbCrLf & "            </tr>" & vbCrLf & "            <tr>" & vbCrLf & "                <td>"))
        parser.AddParsedSubObject(__BuildControlLabelRefreshInterval())
        parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                <td class=""NoWrap"">" & vbCrLf & "                    "))
        parser.AddParsedSubObject(__BuildControlNumericTextBoxRefreshInterval())
        parser.AddParsedSubObject(__BuildControlLabelCpuIntervalSeconds())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                </td>" & vbCrLf & "            </tr>" & vbCrLf & "        </table>" & vbCrLf & "    "))
        Return control
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelFeatures() As TCAdmin.SDK.Web.UI.Label
        Dim control As New TCAdmin.SDK.Web.UI.Label()
        LabelFeatures = control
        control.ApplyStyleSheetSkin(Me.Page)
        control.ID = "LabelFeatures"
        control.EnableViewState = False
        control.Text = "GameTracker.com Features"
        Return control
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelTheme() As TCAdmin.SDK.Web.UI.Label
        Dim control As New TCAdmin.SDK.Web.UI.Label()
        LabelTheme = control
        control.ApplyStyleSheetSkin(Me.Page)
        control.ID = "LabelTheme"
        control.EnableViewState = False
        control.Text = "Theme:"
        Return control
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control3() As ListItem
        Dim item As New ListItem()
        item.Text = "Default"
        item.Value = "Default"
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control4() As ListItem
        Dim item As New ListItem()
        item.Text = "Gray"
        item.Value = "Gray"
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control5() As ListItem
        Dim item As New ListItem()
        item.Text = "Blue"
        item.Value = "Blue"
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control6() As ListItem
        Dim item As New ListItem()
        item.Text = "Orange"
        item.Value = "Orange"
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control7() As ListItem
        Dim item As New ListItem()
        item.Text = "White"
        item.Value = "White"
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control8() As ListItem
        Dim item As New ListItem()
        item.Text = "Camo"
        item.Value = "Camo"
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control2(ByVal __ctrl As ListItemCollection)
        __ctrl.Add(__BuildControl__control3())
        __ctrl.Add(__BuildControl__control4())
        __ctrl.Add(__BuildControl__control5())
        __ctrl.Add(__BuildControl__control6())
        __ctrl.Add(__BuildControl__control7())
        __ctrl.Add(__BuildControl__control8())
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlDropDownListThemes() As TCAdmin.SDK.Web.UI.DropDownList
        Dim control As New TCAdmin.SDK.Web.UI.DropDownList()
        DropDownListThemes = control
        control.SkinID = "DropDownList"
        control.ApplyStyleSheetSkin(Me.Page)
        control.ID = "DropDownListThemes"
        __BuildControl__control2(control.Items)
        Return control
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlCheckBoxShowCurrentPlayers() As TCAdmin.SDK.Web.UI.CheckBox
        Dim control As New TCAdmin.SDK.Web.UI.CheckBox()
        CheckBoxShowCurrentPlayers = control
        control.SkinID = "CheckBox"
        control.ApplyStyleSheetSkin(Me.Page)
        control.ID = "CheckBoxShowCurrentPlayers"
        control.Text = "Show current players"
        Return control
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control10() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        Return cell
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlCheckBoxShowCurrentMap() As TCAdmin.SDK.Web.UI.CheckBox
        Dim control As New TCAdmin.SDK.Web.UI.CheckBox()
        CheckBoxShowCurrentMap = control
        control.SkinID = "CheckBox"
        control.ApplyStyleSheetSkin(Me.Page)
        control.ID = "CheckBoxShowCurrentMap"
        control.Text = "Show current map"
        Return control
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control11() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        Dim checkBox As TCAdmin.SDK.Web.UI.CheckBox = __BuildControlCheckBoxShowCurrentMap()
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(checkBox)
        Return cell
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control9(ByVal __ctrl As HtmlTableCellCollection)
        __ctrl.Add(__BuildControl__control10())
        __ctrl.Add(__BuildControl__control11())
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTRCurrentMap() As HtmlTableRow
        Dim row As New HtmlTableRow()
        TRCurrentMap = row
        row.ID = "TRCurrentMap"
        __BuildControl__control9(row.Cells)
        Return row
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control13() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        Return cell
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlCheckBoxShowTopPlayers() As TCAdmin.SDK.Web.UI.CheckBox
        Dim control As New TCAdmin.SDK.Web.UI.CheckBox()
        CheckBoxShowTopPlayers = control
        control.SkinID = "CheckBox"
        control.ApplyStyleSheetSkin(Me.Page)
        control.ID = "CheckBoxShowTopPlayers"
        control.Text = "Show top players"
        Return control
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control14() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        Dim checkBox As TCAdmin.SDK.Web.UI.CheckBox = __BuildControlCheckBoxShowTopPlayers()
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(checkBox)
        Return cell
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control12(ByVal __ctrl As HtmlTableCellCollection)
        __ctrl.Add(__BuildControl__control13())
        __ctrl.Add(__BuildControl__control14())
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTRTopPlayers() As HtmlTableRow
        Dim row As New HtmlTableRow()
        TRTopPlayers = row
        row.ID = "TRTopPlayers"
        __BuildControl__control12(row.Cells)
        Return row
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlCheckBoxShowBlogs() As TCAdmin.SDK.Web.UI.CheckBox
        Dim control As New TCAdmin.SDK.Web.UI.CheckBox()
        CheckBoxShowBlogs = control
        control.SkinID = "CheckBox"
        control.ApplyStyleSheetSkin(Me.Page)
        control.ID = "CheckBoxShowBlogs"
        control.Text = "Show recent blog posts"
        Return control
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGroupBoxGameTrackerFeatures() As HtmlGenericControl
        Dim control As New HtmlGenericControl("fieldset")
        GroupBoxGameTrackerFeatures = control
        control.ID = "GroupBoxGameTrackerFeatures"
        Dim parser As IParserAccessor = control
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        <legend>"))
        parser.AddParsedSubObject(__BuildControlLabelFeatures())
        parser.AddParsedSubObject(New LiteralControl("</legend>" & vbCrLf & "        <table cellspacing=""0"" cellpadding=""2"" border=""0"">" & vbCrLf & "            <tr>" & vbCrLf & "                <td>"))
        parser.AddParsedSubObject(__BuildControlLabelTheme())
        parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                <td>" & vbCrLf & "                    "))
        parser.AddParsedSubObject(__BuildControlDropDownListThemes())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                </td>" & vbCrLf & "            </tr>" & vbCrLf & "            <tr>" & vbCrLf & "                <td></td>" & vbCrLf & "                <td>"))
        parser.AddParsedSubObject(__BuildControlCheckBoxShowCurrentPlayers())
        parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "            </tr>" & vbCrLf & "            "))
        parser.AddParsedSubObject(__BuildControlTRCurrentMap())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
        parser.AddParsedSubObject(__BuildControlTRTopPlayers())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            <tr>" & vbCrLf & "                <td></td>" & vbCrLf & "                <td>"))
        parser.AddParsedSubObject(__BuildControlCheckBoxShowBlogs())
        parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "            </tr>" & vbCrLf & "        </table>" & vbCrLf & "    "))
        Return control
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPanelStats() As TCAdmin.SDK.Web.UI.Panel
        Dim control As New TCAdmin.SDK.Web.UI.Panel()
        PanelStats = control
        control.ApplyStyleSheetSkin(Me.Page)
        control.ID = "PanelStats"
        CType(control, IAttributeAccessor).SetAttribute("style", "overflow:hidden;")
        Return control
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlButtonSave() As TCAdmin.SDK.Web.UI.Button
        Dim control As New TCAdmin.SDK.Web.UI.Button()
        ButtonSave = control
        control.SkinID = "SaveButton"
        control.ApplyStyleSheetSkin(Me.Page)
        control.ID = "ButtonSave"
        control.EnableViewState = False
        control.Text = "Save"
        Return control
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPanelSave() As TCAdmin.SDK.Web.UI.Panel
        Dim control As New TCAdmin.SDK.Web.UI.Panel()
        PanelSave = control
        control.ApplyStyleSheetSkin(Me.Page)
        control.ID = "PanelSave"
        CType(control, IAttributeAccessor).SetAttribute("style", "padding-bottom:5px;")
        control.Width = New Unit(100.0R, UnitType.Percentage)
        control.HorizontalAlign = HorizontalAlign.Center
        Dim parser As IParserAccessor = control
        parser.AddParsedSubObject(New LiteralControl(vbLf & "        "))
        parser.AddParsedSubObject(__BuildControlButtonSave())
        parser.AddParsedSubObject(New LiteralControl(vbLf & "    "))
        Return control
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlXmlHttpPanel1() As TCAdmin.SDK.Web.UI.XmlHttpPanel
        Dim control As New TCAdmin.SDK.Web.UI.XmlHttpPanel()
        XmlHttpPanel1 = control
        control.ApplyStyleSheetSkin(Me.Page)
        control.ID = "XmlHttpPanel1"
        control.EnableClientScriptEvaluation = True
        control.OnClientResponseEnded = "TCAdmin.LayoutManager.hidePageLoadingCover"
        Dim parser As IParserAccessor = control
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
        parser.AddParsedSubObject(__BuildControlGroupBoxGeneralSettings())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
        parser.AddParsedSubObject(__BuildControlGroupBoxGameTrackerFeatures())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
        parser.AddParsedSubObject(__BuildControlPanelStats())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
        parser.AddParsedSubObject(__BuildControlPanelSave())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf))
        Return control
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControlTree(ByVal __ctrl As interface_gamehosting_usercontrols_widgets_gametrackerdotcomwidget_ascx)
        Dim panel As TCAdmin.SDK.Web.UI.XmlHttpPanel = __BuildControlXmlHttpPanel1()
        Dim parser As IParserAccessor = __ctrl
        parser.AddParsedSubObject(panel)
        __ctrl.SetRenderMethodDelegate(New RenderMethod(AddressOf __Render__control1))
    End Sub

    Private Sub __Render__control1(ByVal __w As HtmlTextWriter, ByVal parameterContainer As Control)
        __w.Write(vbCrLf & "<style type=""text/css"">" & vbCrLf & "    #")
        __w.Write(CType(Me, TCAdmin.SDK.Web.Widgets.WidgetBase).Dock.TitlebarContainer.ClientID)
        __w.Write(" em " & vbCrLf & "    {" & vbCrLf & "    " & vbTab & "width: 231px !important;" & vbCrLf & "    }" & vbCrLf & "</style>" & vbCrLf)
        parameterContainer.Controls(0).RenderControl(__w)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize()
        __BuildControlTree(Me)
    End Sub

End Class
End Namespace
