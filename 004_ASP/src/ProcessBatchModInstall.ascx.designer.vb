Option Strict On
Option Explicit On


Namespace ASP
    <Global.System.Runtime.CompilerServices.CompilerGlobalScope()>
    Public Class interface_gamehosting_usercontrols_processbatchmodinstall_ascx
        Inherits Global.Web.GameHosting.ProcessBatchModInstall

        Private Shared __initialized As Boolean

        <DebuggerNonUserCode()>
        Public Sub New()
            Me.AppRelativeVirtualPath = "~/Interface/GameHosting/UserControls/ProcessBatchModInstall.ascx"
            If Not __initialized Then
                __initialized = True
            End If
        End Sub

        Protected ReadOnly Property Profile As Global.System.Web.Profile.DefaultProfile
            Get
                Return CType(Me.Context.Profile, Global.System.Web.Profile.DefaultProfile)
            End Get
        End Property

        Protected Overrides ReadOnly Property SupportAutoEvents As Boolean
            Get
                Return False
            End Get
        End Property

        Protected ReadOnly Property ApplicationInstance As global_asax
            Get
                Return CType(Me.Context.ApplicationInstance, global_asax)
            End Get
        End Property

        <DebuggerNonUserCode()>
        Private Function __BuildControlLabel2Game() As Global.TCAdmin.SDK.Web.UI.Label
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
            Label2Game = ctrl
            ctrl.SkinID = "Label"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "Label2Game"
            ctrl.Text = "Game:"
            ctrl.EnableViewState = False
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlDropDownList2Game() As Global.TCAdmin.SDK.Web.UI.DropDownList
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.DropDownList()
            DropDownList2Game = ctrl
            ctrl.SkinID = "DropDownList"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "DropDownList2Game"
            ctrl.AutoPostBack = True
            ctrl.DataTextField = "NameWithOperatingSystem"
            ctrl.DataValueField = "GameId"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlLabel2Mod() As Global.TCAdmin.SDK.Web.UI.Label
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
            Label2Mod = ctrl
            ctrl.SkinID = "Label"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "Label2Mod"
            ctrl.Text = "Mod to Install:"
            ctrl.EnableViewState = False
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlDropDownList2Mod() As Global.TCAdmin.SDK.Web.UI.DropDownList
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.DropDownList()
            DropDownList2Mod = ctrl
            ctrl.SkinID = "DropDownList"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "DropDownList2Mod"
            ctrl.AutoPostBack = True
            ctrl.DataValueField = "ModId"
            ctrl.DataTextField = "Name"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlLabel2Servers() As Global.TCAdmin.SDK.Web.UI.Label
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
            Label2Servers = ctrl
            ctrl.SkinID = "Label"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "Label2Servers"
            ctrl.Text = "Servers:"
            ctrl.EnableViewState = False
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlListBox2Servers() As Global.TCAdmin.SDK.Web.UI.ListBox
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.ListBox()
            ListBox2Servers = ctrl
            ctrl.SkinID = "ListBox"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            DirectCast(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "min-width:300px")
            ctrl.ID = "ListBox2Servers"
            ctrl.DataTextField = "Name"
            ctrl.DataValueField = "ServerId"
            ctrl.SelectionMode = Global.System.Web.UI.WebControls.ListSelectionMode.Multiple
            ctrl.Rows = 8
            ctrl.ToolTip = "Select the servers where the update will be applied."
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control3() As Global.System.Web.UI.HtmlControls.HtmlTableCell
            Dim cell As New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
            DirectCast(cell, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldName Top")
            Return cell
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlCheckBoxTaskPerServer() As Global.TCAdmin.SDK.Web.UI.CheckBox
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.CheckBox()
            CheckBoxTaskPerServer = ctrl
            ctrl.SkinID = "CheckBox"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "CheckBoxTaskPerServer"
            ctrl.Text = "Create one task per server"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control4() As Global.System.Web.UI.HtmlControls.HtmlTableCell
            Dim cell As New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
            DirectCast(cell, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldValue")
            Dim checkBox As Global.TCAdmin.SDK.Web.UI.CheckBox = __BuildControlCheckBoxTaskPerServer()
            Dim parser As Global.System.Web.UI.IParserAccessor = cell
            parser.AddParsedSubObject(checkBox)
            Return cell
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control2(ByVal __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCellCollection)
            Dim nameCell As Global.System.Web.UI.HtmlControls.HtmlTableCell = __BuildControl__control3()
            __ctrl.Add(nameCell)
            Dim valueCell As Global.System.Web.UI.HtmlControls.HtmlTableCell = __BuildControl__control4()
            __ctrl.Add(valueCell)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControlTRTaskPerServer() As Global.System.Web.UI.HtmlControls.HtmlTableRow
            Dim row As New Global.System.Web.UI.HtmlControls.HtmlTableRow()
            TRTaskPerServer = row
            row.ID = "TRTaskPerServer"
            __BuildControl__control2(row.Cells)
            Return row
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControlTree(ByVal __ctrl As interface_gamehosting_usercontrols_processbatchmodinstall_ascx)
            Dim gameLabel As Global.TCAdmin.SDK.Web.UI.Label
            Dim gameList As Global.TCAdmin.SDK.Web.UI.DropDownList
            Dim modLabel As Global.TCAdmin.SDK.Web.UI.Label
            Dim modList As Global.TCAdmin.SDK.Web.UI.DropDownList
            Dim serversLabel As Global.TCAdmin.SDK.Web.UI.Label
            Dim serversList As Global.TCAdmin.SDK.Web.UI.ListBox
            Dim taskPerServerRow As Global.System.Web.UI.HtmlControls.HtmlTableRow
            Dim parser As Global.System.Web.UI.IParserAccessor = __ctrl
            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "<tr>" & vbCrLf & "    <td class=""FieldName"">"))
            gameLabel = __BuildControlLabel2Game()
            parser.AddParsedSubObject(gameLabel)
            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("</td>" & vbCrLf & "    <td class=""FieldValue"">" & vbCrLf & "        "))
            gameList = __BuildControlDropDownList2Game()
            parser.AddParsedSubObject(gameList)
            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "    </td>" & vbCrLf & "</tr>" & vbCrLf & "<tr>" & vbCrLf & "    <td class=""FieldName"">"))
            modLabel = __BuildControlLabel2Mod()
            parser.AddParsedSubObject(modLabel)
            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("</td>" & vbCrLf & "    <td class=""FieldValue"">" & vbCrLf & "        "))
            modList = __BuildControlDropDownList2Mod()
            parser.AddParsedSubObject(modList)
            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "    </td>" & vbCrLf & "</tr>" & vbCrLf & "<tr>" & vbCrLf & "    <td class=""FieldName Top"">"))
            serversLabel = __BuildControlLabel2Servers()
            parser.AddParsedSubObject(serversLabel)
            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("</td>" & vbCrLf & "    <td class=""FieldValue"">" & vbCrLf & "        "))
            serversList = __BuildControlListBox2Servers()
            parser.AddParsedSubObject(serversList)
            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "    </td>" & vbCrLf & "</tr>" & vbCrLf))
            taskPerServerRow = __BuildControlTRTaskPerServer()
            parser.AddParsedSubObject(taskPerServerRow)
        End Sub

        <DebuggerNonUserCode()>
        Protected Overrides Sub FrameworkInitialize()
            MyBase.FrameworkInitialize()
            __BuildControlTree(Me)
        End Sub
    End Class
End Namespace
