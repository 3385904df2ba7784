Option Strict On
Option Explicit On

Imports System.Web.UI
Imports System.Web.UI.HtmlControls

Namespace ASP
<Global.System.Runtime.CompilerServices.CompilerGlobalScope()>
Public Class interface_taskscheduler_usercontrols_recurringaction_ascx
    Inherits Global.Web.TaskScheduler.RecurringAction

    Private Shared __initialized As Boolean

    Private Shared __stringResource As Object

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Public Sub New()
        MyBase.New()
        Me.AppRelativeVirtualPath = "~/Interface/TaskScheduler/UserControls/RecurringAction.ascx"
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
    Private Function __BuildControlLabelUserControls() As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Label = New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelUserControls = __ctrl
        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelUserControls"
        __ctrl.EnableViewState = False
        __ctrl.Text = "Action:"
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlDropDownListUserControls() As Global.TCAdmin.SDK.Web.UI.DropDownList
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.DropDownList = New Global.TCAdmin.SDK.Web.UI.DropDownList()
        Me.DropDownListUserControls = __ctrl
        __ctrl.SkinID = "DropDownList"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "DropDownListUserControls"
        __ctrl.DataValueField = "UniqueKeyValue"
        __ctrl.DataTextField = "TabHeader"
        __ctrl.AutoPostBack = True
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelServers() As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Label = New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelServers = __ctrl
        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelServers"
        __ctrl.EnableViewState = False
        __ctrl.Text = "Server:"
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control3() As HtmlTableCell
        Dim __ctrl As HtmlTableCell = New HtmlTableCell("td")
        Dim __attributes As IAttributeAccessor = __ctrl
        __attributes.SetAttribute("class", "FieldName")
        Dim __ctrl1 As Global.TCAdmin.SDK.Web.UI.Label = Me.__BuildControlLabelServers()
        Dim __parser As IParserAccessor = __ctrl
        __parser.AddParsedSubObject(__ctrl1)
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlServers() As interface_base_usercontrols_objectselection_servers_ascx
        Dim __ctrl As interface_base_usercontrols_objectselection_servers_ascx = New interface_base_usercontrols_objectselection_servers_ascx()
        Me.Servers = __ctrl
        __ctrl.InitializeAsUserControl(Me.Page)
        __ctrl.ID = "Servers"
        __ctrl.ToolTip = "Select the server where the action will be executed."
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control4() As HtmlTableCell
        Dim __ctrl As HtmlTableCell = New HtmlTableCell("td")
        Dim __attributes As IAttributeAccessor = __ctrl
        __attributes.SetAttribute("class", "FieldValue")
        Dim __ctrl1 As interface_base_usercontrols_objectselection_servers_ascx = Me.__BuildControlServers()
        Dim __parser As IParserAccessor = __ctrl
        __parser.AddParsedSubObject(__ctrl1)
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control2(ByVal __ctrl As HtmlTableCellCollection)
        Dim __ctrl1 As HtmlTableCell = Me.__BuildControl__control3()
        __ctrl.Add(__ctrl1)
        Dim __ctrl2 As HtmlTableCell = Me.__BuildControl__control4()
        __ctrl.Add(__ctrl2)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTRServer() As HtmlTableRow
        Dim __ctrl As HtmlTableRow = New HtmlTableRow()
        Me.TRServer = __ctrl
        __ctrl.ID = "TRServer"
        __ctrl.Visible = False
        Me.__BuildControl__control2(__ctrl.Cells)
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPlaceHolderUserControl() As Global.TCAdmin.SDK.Web.UI.PlaceHolder
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.PlaceHolder = New Global.TCAdmin.SDK.Web.UI.PlaceHolder()
        Me.PlaceHolderUserControl = __ctrl
        __ctrl.ID = "PlaceHolderUserControl"
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlButtonApply() As Global.TCAdmin.SDK.Web.UI.Button
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Button = New Global.TCAdmin.SDK.Web.UI.Button()
        Me.ButtonApply = __ctrl
        __ctrl.SkinID = "OKButton"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "ButtonApply"
        __ctrl.Text = "Apply"
        __ctrl.CommandName = "Update"
        __ctrl.AvailableInDemoMode = True
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlButtonDelete() As Global.TCAdmin.SDK.Web.UI.Button
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Button = New Global.TCAdmin.SDK.Web.UI.Button()
        Me.ButtonDelete = __ctrl
        __ctrl.SkinID = "DeleteButton"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "ButtonDelete"
        __ctrl.Text = "Delete"
        __ctrl.CommandName = "Delete"
        __ctrl.AvailableInDemoMode = True
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlButtonCancel() As Global.TCAdmin.SDK.Web.UI.Button
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Button = New Global.TCAdmin.SDK.Web.UI.Button()
        Me.ButtonCancel = __ctrl
        __ctrl.SkinID = "CancelButton"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "ButtonCancel"
        __ctrl.Text = "Cancel"
        __ctrl.CommandName = "Cancel"
        __ctrl.AvailableInDemoMode = True
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlMessage1() As Global.TCAdmin.SDK.Web.UI.Message
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Message = New Global.TCAdmin.SDK.Web.UI.Message()
        Me.Message1 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "Message1"
        __ctrl.UseToolTip = True
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPanelContainer() As Global.TCAdmin.SDK.Web.UI.Panel
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Panel = New Global.TCAdmin.SDK.Web.UI.Panel()
        Me.PanelContainer = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "PanelContainer"
        Dim __ctrl1 As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl2 As Global.TCAdmin.SDK.Web.UI.DropDownList
        Dim __ctrl3 As HtmlTableRow
        Dim __ctrl4 As Global.TCAdmin.SDK.Web.UI.PlaceHolder
        Dim __ctrl5, __ctrl6, __ctrl7 As Global.TCAdmin.SDK.Web.UI.Button
        Dim __ctrl8 As Global.TCAdmin.SDK.Web.UI.Message
        Dim __parser As IParserAccessor = __ctrl
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "<table class=""Table GridEditItem"" cellpadding=""0"" cellspacing=""0"" border=""0"">" & vbCrLf & "    <tr>" & vbCrLf & "        <td class=""TCAdmin_VerticalSpacer"" colspan=""2"">" & vbCrLf & "        </td>" & vbCrLf & "    </tr>" & vbCrLf & "    <tr>" & vbCrLf & "        <td class=""FieldName"">"))
        __ctrl1 = Me.__BuildControlLabelUserControls()
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "        <td class=""FieldValue"">"))
        __ctrl2 = Me.__BuildControlDropDownListUserControls()
        __parser.AddParsedSubObject(__ctrl2)
        __parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "    </tr>" & vbCrLf & "    "))
        __ctrl3 = Me.__BuildControlTRServer()
        __parser.AddParsedSubObject(__ctrl3)
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
        __ctrl4 = Me.__BuildControlPlaceHolderUserControl()
        __parser.AddParsedSubObject(__ctrl4)
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    <tr>" & vbCrLf & "        <td class=""TCAdmin_VerticalSpacer"" colspan=""2"">" & vbCrLf & "        </td>" & vbCrLf & "    </tr>" & vbCrLf & "    <tr>" & vbCrLf & "        <td colspan=""2"" class=""Centered"">" & vbCrLf & "            "))
        __ctrl5 = Me.__BuildControlButtonApply()
        __parser.AddParsedSubObject(__ctrl5)
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
        __ctrl6 = Me.__BuildControlButtonDelete()
        __parser.AddParsedSubObject(__ctrl6)
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
        __ctrl7 = Me.__BuildControlButtonCancel()
        __parser.AddParsedSubObject(__ctrl7)
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "         </td>" & vbCrLf & "    </tr>" & vbCrLf & "        <tr>" & vbCrLf & "            <td colspan=""2"" class=""Centered"">" & vbCrLf & "                "))
        __ctrl8 = Me.__BuildControlMessage1()
        __parser.AddParsedSubObject(__ctrl8)
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            </td>" & vbCrLf & "        </tr>" & vbCrLf & "    <tr>" & vbCrLf & "        <td class=""TCAdmin_VerticalSpacer"" colspan=""2"">" & vbCrLf & "        </td>" & vbCrLf & "    </tr>" & vbCrLf & "</table>" & vbCrLf))
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControlTree(ByVal __ctrl As interface_taskscheduler_usercontrols_recurringaction_ascx)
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
