' Builds the user control that picks a game, an update and a set of servers for a batch update, by
' assembling its child controls in code on top of the ProcessBatchUpdate base class.
' FrameworkInitialize runs __BuildControlTree, which interleaves literal table-row markup with
' label, drop-down, list-box and check-box builders. Each builder stores the control it creates in
' a member of the same name, so other code can read the user's choices after the tree exists. The
' last two rows are server-side HtmlTableRow controls built through nested cell builders, unlike
' the first three rows, which are plain markup.
Namespace ASP
<System.Runtime.CompilerServices.CompilerGlobalScope>
Public Class interface_gamehosting_usercontrols_processbatchupdate_ascx
    Inherits Global.Web.GameHosting.ProcessBatchUpdate

    ''' <summary>
    ''' Shared across every instance, so the string resource is read only by the first instance
    ''' constructed in the application domain.
    ''' </summary>
    Private Shared __initialized As Boolean
    ''' <summary>
    ''' Holds the string resource read once in the constructor, which FrameworkInitialize hands to
    ''' SetStringResourcePointer for every instance.
    ''' </summary>
    Private Shared __stringResource As Object

    <System.Diagnostics.DebuggerNonUserCode>
    Public Sub New()
        MyBase.New()
        Me.AppRelativeVirtualPath = "~/Interface/GameHosting/UserControls/ProcessBatchUpdate.ascx"
        If Not __initialized Then
            __stringResource = Me.ReadStringResource()
            __initialized = True
        End If
    End Sub

    ''' <summary>
    ''' Gives typed access to the current request's profile; the cast assumes Context.Profile is a
    ''' DefaultProfile.
    ''' </summary>
    Protected ReadOnly Property Profile() As System.Web.Profile.DefaultProfile
        Get
            Return CType(Me.Context.Profile, System.Web.Profile.DefaultProfile)
        End Get
    End Property

    ''' <summary>
    ''' Returning False means handlers are not wired by method name, so any Page_Load-style handlers
    ''' must be attached explicitly.
    ''' </summary>
    Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
        Get
            Return False
        End Get
    End Property

    ''' <summary>
    ''' Casts the request's application object to global_asax, which assumes that class is the
    ''' running application type.
    ''' </summary>
    Protected ReadOnly Property ApplicationInstance() As global_asax
        Get
            Return CType(Me.Context.ApplicationInstance, global_asax)
        End Get
    End Property

    ''' <summary>
    ''' Creates the "Game:" caption and stores it in Label2Game before returning it for insertion
    ''' into the tree.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlLabel2Game() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.Label = New Global.TCAdmin.SDK.Web.UI.Label()
        Me.Label2Game = ctrl
        ' SkinID must be set before ApplyStyleSheetSkin, because the skin is looked up by that ID
        ' from the page's theme.
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "Label2Game"
        ctrl.Text = "Game:"
        ' With view state off, any text set at run time falls back to "Game:" on each postback
        ' unless it is set again.
        ctrl.EnableViewState = False
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlDropDownList2Game() As Global.TCAdmin.SDK.Web.UI.DropDownList
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.DropDownList = New Global.TCAdmin.SDK.Web.UI.DropDownList()
        ' Storing the control in its member before returning is what lets other code reach the
        ' drop-down once the tree is built.
        Me.DropDownList2Game = ctrl
        ctrl.SkinID = "DropDownList"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "DropDownList2Game"
        ' AutoPostBack makes each change of game submit the form at once, so dependent lists can
        ' be refilled on the server.
        ctrl.AutoPostBack = True
        ' When bound, each item shows the NameWithOperatingSystem property and carries GameId as
        ' its value.
        ctrl.DataTextField = "NameWithOperatingSystem"
        ctrl.DataValueField = "GameId"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlLabel2Update() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.Label = New Global.TCAdmin.SDK.Web.UI.Label()
        Me.Label2Update = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "Label2Update"
        ctrl.Text = "Update to Install:"
        ctrl.EnableViewState = False
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlDropDownList2Update() As Global.TCAdmin.SDK.Web.UI.DropDownList
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.DropDownList = New Global.TCAdmin.SDK.Web.UI.DropDownList()
        Me.DropDownList2Update = ctrl
        ctrl.SkinID = "DropDownList"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "DropDownList2Update"
        ' Choosing an update also posts back immediately; items bind Name as text and UpdateId as
        ' value.
        ctrl.AutoPostBack = True
        ctrl.DataValueField = "UpdateId"
        ctrl.DataTextField = "Name"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlLabel2Servers() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.Label = New Global.TCAdmin.SDK.Web.UI.Label()
        Me.Label2Servers = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "Label2Servers"
        ctrl.Text = "Servers:"
        ctrl.EnableViewState = False
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlListBox2Servers() As Global.TCAdmin.SDK.Web.UI.ListBox
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.ListBox = New Global.TCAdmin.SDK.Web.UI.ListBox()
        Me.ListBox2Servers = ctrl
        ctrl.SkinID = "ListBox"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ' The inline style is written as a raw HTML attribute, so the list keeps at least 300
        ' pixels of width whatever the skin sets.
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "min-width:300px")
        ctrl.ID = "ListBox2Servers"
        ctrl.DataTextField = "Name"
        ctrl.DataValueField = "ServerId"
        ' Multiple selection with eight visible rows lets several servers be chosen for one batch.
        ctrl.SelectionMode = System.Web.UI.WebControls.ListSelectionMode.Multiple
        ctrl.Rows = 8
        ctrl.ToolTip = "Select the servers where the update will be applied."
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlLabel2Updates() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.Label = New Global.TCAdmin.SDK.Web.UI.Label()
        Me.Label2Updates = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "Label2Updates"
        ctrl.Text = "Current Update:"
        ctrl.EnableViewState = False
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control3() As System.Web.UI.HtmlControls.HtmlTableCell
        ' Name cell of the current-update row; the "Top" class pairs with the tall list box in the
        ' next cell.
        Dim cell As System.Web.UI.HtmlControls.HtmlTableCell = New System.Web.UI.HtmlControls.HtmlTableCell("td")
        CType(cell, System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldName Top")
        Dim label As Global.TCAdmin.SDK.Web.UI.Label = Me.__BuildControlLabel2Updates()
        Dim parser As System.Web.UI.IParserAccessor = CType(cell, System.Web.UI.IParserAccessor)
        parser.AddParsedSubObject(label)
        Return cell
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlListBox2Updates() As Global.TCAdmin.SDK.Web.UI.ListBox
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.ListBox = New Global.TCAdmin.SDK.Web.UI.ListBox()
        Me.ListBox2Updates = ctrl
        ctrl.SkinID = "ListBox"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "min-width:300px")
        ctrl.ID = "ListBox2Updates"
        ' Items carry UniqueUpdateId as their value, not UpdateId as in the update drop-down, and
        ' several can be selected.
        ctrl.DataValueField = "UniqueUpdateId"
        ctrl.DataTextField = "Name"
        ctrl.SelectionMode = System.Web.UI.WebControls.ListSelectionMode.Multiple
        ctrl.Rows = 8
        ctrl.ToolTip = "Select the update(s) that the service should currently have installed."
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control4() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim cell As System.Web.UI.HtmlControls.HtmlTableCell = New System.Web.UI.HtmlControls.HtmlTableCell("td")
        CType(cell, System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldValue")
        Dim list As Global.TCAdmin.SDK.Web.UI.ListBox
        Dim parser As System.Web.UI.IParserAccessor = CType(cell, System.Web.UI.IParserAccessor)
        ' The whitespace literals only reproduce the indentation around the list box in the
        ' rendered HTML.
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        "))
        list = Me.__BuildControlListBox2Updates()
        parser.AddParsedSubObject(list)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    "))
        Return cell
    End Function

    ''' <summary>
    ''' Fills the current-update row's cells in order: name cell first, then value cell, matching
    ''' the column layout of the literal rows.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Sub __BuildControl__control2(ByVal __ctrl As System.Web.UI.HtmlControls.HtmlTableCellCollection)
        Dim nameCell As System.Web.UI.HtmlControls.HtmlTableCell = Me.__BuildControl__control3()
        __ctrl.Add(nameCell)
        Dim valueCell As System.Web.UI.HtmlControls.HtmlTableCell = Me.__BuildControl__control4()
        __ctrl.Add(valueCell)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlTRCurrentUpdate() As System.Web.UI.HtmlControls.HtmlTableRow
        Dim row As System.Web.UI.HtmlControls.HtmlTableRow = New System.Web.UI.HtmlControls.HtmlTableRow()
        ' The row is kept in TRCurrentUpdate so code can address the whole row, label and list
        ' together.
        Me.TRCurrentUpdate = row
        row.ID = "TRCurrentUpdate"
        Me.__BuildControl__control2(row.Cells)
        Return row
    End Function

    ''' <summary>
    ''' An empty name cell keeps the check box aligned under the value column of the rows above.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control6() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim cell As System.Web.UI.HtmlControls.HtmlTableCell = New System.Web.UI.HtmlControls.HtmlTableCell("td")
        CType(cell, System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldName Top")
        Return cell
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlCheckBoxTaskPerServer() As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.CheckBox = New Global.TCAdmin.SDK.Web.UI.CheckBox()
        Me.CheckBoxTaskPerServer = ctrl
        ctrl.SkinID = "CheckBox"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "CheckBoxTaskPerServer"
        ' The check box's checked state is kept across postbacks because, unlike the labels, it
        ' leaves view state on.
        ctrl.Text = "Create one task per server"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control7() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim cell As System.Web.UI.HtmlControls.HtmlTableCell = New System.Web.UI.HtmlControls.HtmlTableCell("td")
        CType(cell, System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldValue")
        Dim checkBox As Global.TCAdmin.SDK.Web.UI.CheckBox = Me.__BuildControlCheckBoxTaskPerServer()
        Dim parser As System.Web.UI.IParserAccessor = CType(cell, System.Web.UI.IParserAccessor)
        parser.AddParsedSubObject(checkBox)
        Return cell
    End Function

    ''' <summary>
    ''' Adds the empty name cell and then the check-box cell to the task-per-server row.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Sub __BuildControl__control5(ByVal __ctrl As System.Web.UI.HtmlControls.HtmlTableCellCollection)
        Dim nameCell As System.Web.UI.HtmlControls.HtmlTableCell = Me.__BuildControl__control6()
        __ctrl.Add(nameCell)
        Dim valueCell As System.Web.UI.HtmlControls.HtmlTableCell = Me.__BuildControl__control7()
        __ctrl.Add(valueCell)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlTRTaskPerServer() As System.Web.UI.HtmlControls.HtmlTableRow
        Dim row As System.Web.UI.HtmlControls.HtmlTableRow = New System.Web.UI.HtmlControls.HtmlTableRow()
        ' Stored in TRTaskPerServer, so the row and its check box can be addressed as a unit.
        Me.TRTaskPerServer = row
        row.ID = "TRTaskPerServer"
        Me.__BuildControl__control5(row.Cells)
        Return row
    End Function

    ''' <summary>
    ''' Adds children strictly in display order: game, update and servers rows as literal markup
    ''' around their controls, then the two server-side rows. The emitted markup holds only tr and
    ''' td elements, so it needs an enclosing table from the markup that hosts the control.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Sub __BuildControlTree(ByVal __ctrl As interface_gamehosting_usercontrols_processbatchupdate_ascx)
        Dim gameLabel As Global.TCAdmin.SDK.Web.UI.Label
        Dim gameList As Global.TCAdmin.SDK.Web.UI.DropDownList
        Dim updateLabel As Global.TCAdmin.SDK.Web.UI.Label
        Dim updateList As Global.TCAdmin.SDK.Web.UI.DropDownList
        Dim serversLabel As Global.TCAdmin.SDK.Web.UI.Label
        Dim serversList As Global.TCAdmin.SDK.Web.UI.ListBox
        Dim currentUpdateRow, taskPerServerRow As System.Web.UI.HtmlControls.HtmlTableRow
        Dim parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        ' Literal HTML opens each row and cell, and the next literal closes them, so each control
        ' lands inside the right td.
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "<tr>" & vbCrLf & "    <td class=""FieldName"">"))
        gameLabel = Me.__BuildControlLabel2Game()
        parser.AddParsedSubObject(gameLabel)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl("</td>" & vbCrLf & "    <td class=""FieldValue"">" & vbCrLf & "        "))
        gameList = Me.__BuildControlDropDownList2Game()
        parser.AddParsedSubObject(gameList)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    </td>" & vbCrLf & "</tr>" & vbCrLf & "<tr>" & vbCrLf & "    <td class=""FieldName"">"))
        updateLabel = Me.__BuildControlLabel2Update()
        parser.AddParsedSubObject(updateLabel)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl("</td>" & vbCrLf & "    <td class=""FieldValue"">" & vbCrLf & "        "))
        updateList = Me.__BuildControlDropDownList2Update()
        parser.AddParsedSubObject(updateList)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    </td>" & vbCrLf & "</tr>" & vbCrLf & "<tr>" & vbCrLf & "    <td class=""FieldName Top"">"))
        serversLabel = Me.__BuildControlLabel2Servers()
        parser.AddParsedSubObject(serversLabel)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl("</td>" & vbCrLf & "    <td class=""FieldValue"">" & vbCrLf & "        "))
        serversList = Me.__BuildControlListBox2Servers()
        parser.AddParsedSubObject(serversList)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    </td>" & vbCrLf & "</tr>" & vbCrLf))
        ' The current-update row is appended after the servers row closes, keeping it fourth in
        ' the table.
        currentUpdateRow = Me.__BuildControlTRCurrentUpdate()
        parser.AddParsedSubObject(currentUpdateRow)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf))
        ' The task-per-server row comes last, with no trailing literal after it.
        taskPerServerRow = Me.__BuildControlTRTaskPerServer()
        parser.AddParsedSubObject(taskPerServerRow)
    End Sub

    ''' <summary>
    ''' Runs the base initialization first, then attaches the shared string resource, then builds
    ''' the children, so the tree exists before later page stages touch the members.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize()
        ' Points the control at the string resource loaded in the constructor, starting at offset
        ' 0.
        Me.SetStringResourcePointer(__stringResource, 0)
        Me.__BuildControlTree(Me)
    End Sub
End Class
End Namespace
