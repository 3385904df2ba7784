' Builds a TeamSpeak server browser's control tree in code. It has a hidden placeholder holding a
' bans grid, two further hidden placeholders, and labels, text boxes and link buttons for a
' selected player's details and actions. Each builder creates one control, stores it in the
' matching class member so the rest of the class can reach it, sets its ID and properties, and
' returns it to its caller. Table rows are built bottom-up: a row builder calls a cell-filling
' method, which calls a name-cell and a value-cell builder, and each of those calls a label
' builder. Skinned controls get a SkinID first and apply the page's style sheet skin before their
' own properties.
Namespace ASP

    Partial Public Class interface_gamehosting_usercontrols_teamspeakserverbrowser_ascx
        Inherits Web.GameHosting.TeamSpeakServerBrowser1

        ''' <summary>
        ''' Creates the bans grid as a plain read-only list. Add-new, cache, export, filtering, grid
        ''' settings, refresh, sorting and grouping are all off, while header, footer, max height
        ''' and auto-resize are on. DebuggerNonUserCode makes the debugger step over this builder
        ''' and the others like it.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlGridServiceBans() As interface_base_usercontrols_grid_grid_ascx
            Dim ctrl As New interface_base_usercontrols_grid_grid_ascx()
            ' The member is assigned at once, so the class holds the grid before any of its
            ' options are applied.
            GridServiceBans = ctrl
            ' Prepares this user control, created here with New rather than from markup, against
            ' the page before its ID and options are set.
            ctrl.InitializeAsUserControl(Me.Page)
            ctrl.ID = "GridServiceBans"
            ctrl.CanAddNew = False
            ctrl.EnableCache = False
            ctrl.EnableExport = False
            ctrl.EnableFiltering = False
            ctrl.EnableGridSettings = False
            ctrl.ShowFooter = True
            ctrl.ShowHeader = True
            ctrl.EnableRefresh = False
            ctrl.EnableSorting = False
            ctrl.AlwaysShowMessage = False
            ctrl.EnableMaxHeight = True
            ctrl.EnableAutoResize = True
            ctrl.EnableGrouping = False
            Return ctrl
        End Function

        ''' <summary>
        ''' Builds the bans section: a placeholder that starts hidden and holds the bans grid as its
        ''' only child, so the grid renders only once code makes PlaceHolderBans visible.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlPlaceHolderBans() As TCAdmin.SDK.Web.UI.PlaceHolder
            Dim ctrl As New TCAdmin.SDK.Web.UI.PlaceHolder()
            PlaceHolderBans = ctrl
            ctrl.ID = "PlaceHolderBans"
            ' A hidden placeholder renders none of its children, so the grid is hidden with it
            ' without its own Visible being touched.
            ctrl.Visible = False
            Dim child As interface_base_usercontrols_grid_grid_ascx = __BuildControlGridServiceBans()
            ' Going through IParserAccessor appends the grid to the placeholder's Controls the
            ' same way a child tag from markup would be added.
            Dim parser As System.Web.UI.IParserAccessor = ctrl
            parser.AddParsedSubObject(child)
            Return ctrl
        End Function

        ''' <summary>
        ''' Channels placeholder, hidden at start; this builder adds no children to it, so it
        ''' renders nothing until code fills it and sets Visible.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlPlaceHolderChannels() As TCAdmin.SDK.Web.UI.PlaceHolder
            Dim ctrl As New TCAdmin.SDK.Web.UI.PlaceHolder()
            PlaceHolderChannels = ctrl
            ctrl.ID = "PlaceHolderChannels"
            ctrl.Visible = False
            Return ctrl
        End Function

        ''' <summary>
        ''' Single-channel placeholder, hidden at start and built empty in the same way as
        ''' PlaceHolderChannels.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlPlaceHolderChannel() As TCAdmin.SDK.Web.UI.PlaceHolder
            Dim ctrl As New TCAdmin.SDK.Web.UI.PlaceHolder()
            PlaceHolderChannel = ctrl
            ctrl.ID = "PlaceHolderChannel"
            ctrl.Visible = False
            Return ctrl
        End Function

        ''' <summary>
        ''' Caption label for the player ID row, with fixed text "Id:".
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLabelPlayerId() As TCAdmin.SDK.Web.UI.Label
            Dim ctrl As New TCAdmin.SDK.Web.UI.Label()
            LabelPlayerId = ctrl
            ctrl.SkinID = "Label"
            ' ApplyStyleSheetSkin looks up the skin by the SkinID set just above, so the two lines
            ' must stay in this order or the default skin is used; properties set after it
            ' override the skin's values.
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "LabelPlayerId"
            ' View state is off because the caption gets the same text every time the tree is
            ' rebuilt, so there is nothing to carry across postbacks.
            ctrl.EnableViewState = False
            ctrl.Text = "Id:"
            Return ctrl
        End Function

        ''' <summary>
        ''' Value label paired with LabelPlayerId. It gets no text here and renders empty until code
        ''' fills it. With view state off, a value set in code must be set again on every request,
        ''' postbacks included, or it is lost.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLabelPlayerIdDisplay() As TCAdmin.SDK.Web.UI.Label
            Dim ctrl As New TCAdmin.SDK.Web.UI.Label()
            LabelPlayerIdDisplay = ctrl
            ctrl.SkinID = "Label"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "LabelPlayerIdDisplay"
            ctrl.EnableViewState = False
            Return ctrl
        End Function

        ''' <summary>
        ''' Caption label "Nick:" for the player nickname, built the same way as the ID caption.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLabelPlayerNick() As TCAdmin.SDK.Web.UI.Label
            Dim ctrl As New TCAdmin.SDK.Web.UI.Label()
            LabelPlayerNick = ctrl
            ctrl.SkinID = "Label"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "LabelPlayerNick"
            ctrl.EnableViewState = False
            ctrl.Text = "Nick:"
            Return ctrl
        End Function

        ''' <summary>
        ''' Value label for the nickname; empty here, and with view state off its text must be set
        ''' again on each request.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLabelPlayerNickDisplay() As TCAdmin.SDK.Web.UI.Label
            Dim ctrl As New TCAdmin.SDK.Web.UI.Label()
            LabelPlayerNickDisplay = ctrl
            ctrl.SkinID = "Label"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "LabelPlayerNickDisplay"
            ctrl.EnableViewState = False
            Return ctrl
        End Function

        ''' <summary>
        ''' Caption "Description:", placed in the name cell of TRPlayerDescription.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLabelPlayerDescription() As TCAdmin.SDK.Web.UI.Label
            Dim ctrl As New TCAdmin.SDK.Web.UI.Label()
            LabelPlayerDescription = ctrl
            ctrl.SkinID = "Label"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "LabelPlayerDescription"
            ctrl.EnableViewState = False
            ctrl.Text = "Description:"
            Return ctrl
        End Function

        ''' <summary>
        ''' Builds the left cell of the description row with CSS class FieldName. The label sits
        ''' between two whitespace LiteralControls, so the cell's Controls holds three items in
        ''' order: literal, label, literal. Code that indexes Controls by position must allow for
        ''' the literals.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control308() As System.Web.UI.HtmlControls.HtmlTableCell
            Dim cell As New System.Web.UI.HtmlControls.HtmlTableCell("td")
            ' SetAttribute through IAttributeAccessor writes class straight into the td's
            ' attribute collection, so it renders as class="FieldName".
            CType(cell, System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldName")
            Dim child As TCAdmin.SDK.Web.UI.Label
            Dim parser As System.Web.UI.IParserAccessor = cell
            ' Whitespace literals keep the rendered HTML laid out as in markup and have no effect
            ' on the page's look.
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                    "))
            child = __BuildControlLabelPlayerDescription()
            parser.AddParsedSubObject(child)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                "))
            Return cell
        End Function

        ''' <summary>
        ''' Value label for the player description; empty here and filled by code on each request.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLabelPlayerDescriptionDisplay() As TCAdmin.SDK.Web.UI.Label
            Dim ctrl As New TCAdmin.SDK.Web.UI.Label()
            LabelPlayerDescriptionDisplay = ctrl
            ctrl.SkinID = "Label"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "LabelPlayerDescriptionDisplay"
            ctrl.EnableViewState = False
            Return ctrl
        End Function

        ''' <summary>
        ''' Right cell of the description row, class FieldValue, with the same literal, label,
        ''' literal layout around LabelPlayerDescriptionDisplay.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control309() As System.Web.UI.HtmlControls.HtmlTableCell
            Dim cell As New System.Web.UI.HtmlControls.HtmlTableCell("td")
            CType(cell, System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldValue")
            Dim child As TCAdmin.SDK.Web.UI.Label
            Dim parser As System.Web.UI.IParserAccessor = cell
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                    "))
            child = __BuildControlLabelPlayerDescriptionDisplay()
            parser.AddParsedSubObject(child)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                "))
            Return cell
        End Function

        ''' <summary>
        ''' Fills a row's cells in order, name cell first and value cell second; swapping the two
        ''' Add calls would swap the columns on screen. For example, TRPlayerDescription ends with
        ''' Cells(0) = td.FieldName holding "Description:" and Cells(1) = td.FieldValue holding the
        ''' empty display label.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control307(cells As System.Web.UI.HtmlControls.HtmlTableCellCollection)
            Dim nameCell As System.Web.UI.HtmlControls.HtmlTableCell = __BuildControl__control308()
            cells.Add(nameCell)
            Dim valueCell As System.Web.UI.HtmlControls.HtmlTableCell = __BuildControl__control309()
            cells.Add(valueCell)
        End Sub

        ''' <summary>
        ''' Builds the description row and keeps it in TRPlayerDescription, so setting Visible on
        ''' that one member shows or hides the caption and value together.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlTRPlayerDescription() As System.Web.UI.HtmlControls.HtmlTableRow
            Dim row As New System.Web.UI.HtmlControls.HtmlTableRow()
            TRPlayerDescription = row
            row.ID = "TRPlayerDescription"
            ' Cells are filled through the row's own Cells collection, so both tds belong to this
            ' row before it is returned.
            __BuildControl__control307(row.Cells)
            Return row
        End Function

        ''' <summary>
        ''' Caption "Login:" for the player login row.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLabelPlayerLogin() As TCAdmin.SDK.Web.UI.Label
            Dim ctrl As New TCAdmin.SDK.Web.UI.Label()
            LabelPlayerLogin = ctrl
            ctrl.SkinID = "Label"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "LabelPlayerLogin"
            ctrl.EnableViewState = False
            ctrl.Text = "Login:"
            Return ctrl
        End Function

        ''' <summary>
        ''' Left FieldName cell of the login row, laid out as literal, LabelPlayerLogin, literal.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control311() As System.Web.UI.HtmlControls.HtmlTableCell
            Dim cell As New System.Web.UI.HtmlControls.HtmlTableCell("td")
            CType(cell, System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldName")
            Dim child As TCAdmin.SDK.Web.UI.Label
            Dim parser As System.Web.UI.IParserAccessor = cell
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                    "))
            child = __BuildControlLabelPlayerLogin()
            parser.AddParsedSubObject(child)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                "))
            Return cell
        End Function

        ''' <summary>
        ''' Value label for the login; empty until code sets it, and not kept across postbacks.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLabelPlayerLoginDisplay() As TCAdmin.SDK.Web.UI.Label
            Dim ctrl As New TCAdmin.SDK.Web.UI.Label()
            LabelPlayerLoginDisplay = ctrl
            ctrl.SkinID = "Label"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "LabelPlayerLoginDisplay"
            ctrl.EnableViewState = False
            Return ctrl
        End Function

        ''' <summary>
        ''' Right FieldValue cell of the login row, holding LabelPlayerLoginDisplay between two
        ''' whitespace literals.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control312() As System.Web.UI.HtmlControls.HtmlTableCell
            Dim cell As New System.Web.UI.HtmlControls.HtmlTableCell("td")
            CType(cell, System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldValue")
            Dim child As TCAdmin.SDK.Web.UI.Label
            Dim parser As System.Web.UI.IParserAccessor = cell
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                    "))
            child = __BuildControlLabelPlayerLoginDisplay()
            parser.AddParsedSubObject(child)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                "))
            Return cell
        End Function

        ''' <summary>
        ''' Adds the login row's name cell and then its value cell, giving Cells(0) the caption and
        ''' Cells(1) the value.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control310(cells As System.Web.UI.HtmlControls.HtmlTableCellCollection)
            Dim nameCell As System.Web.UI.HtmlControls.HtmlTableCell = __BuildControl__control311()
            cells.Add(nameCell)
            Dim valueCell As System.Web.UI.HtmlControls.HtmlTableCell = __BuildControl__control312()
            cells.Add(valueCell)
        End Sub

        ''' <summary>
        ''' Builds the login row and keeps it in TRPlayerLogin, so the whole row can be shown or
        ''' hidden as one.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlTRPlayerLogin() As System.Web.UI.HtmlControls.HtmlTableRow
            Dim row As New System.Web.UI.HtmlControls.HtmlTableRow()
            TRPlayerLogin = row
            row.ID = "TRPlayerLogin"
            __BuildControl__control310(row.Cells)
            Return row
        End Function

        ''' <summary>
        ''' Caption "Ip Address:" for the player IP row.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLabelPlayerIp() As TCAdmin.SDK.Web.UI.Label
            Dim ctrl As New TCAdmin.SDK.Web.UI.Label()
            LabelPlayerIp = ctrl
            ctrl.SkinID = "Label"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "LabelPlayerIp"
            ctrl.EnableViewState = False
            ctrl.Text = "Ip Address:"
            Return ctrl
        End Function

        ''' <summary>
        ''' Left FieldName cell of the IP row, laid out as literal, LabelPlayerIp, literal.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control314() As System.Web.UI.HtmlControls.HtmlTableCell
            Dim cell As New System.Web.UI.HtmlControls.HtmlTableCell("td")
            CType(cell, System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldName")
            Dim child As TCAdmin.SDK.Web.UI.Label
            Dim parser As System.Web.UI.IParserAccessor = cell
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                    "))
            child = __BuildControlLabelPlayerIp()
            parser.AddParsedSubObject(child)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                "))
            Return cell
        End Function

        ''' <summary>
        ''' Value label for the IP address; empty here and reset on each request because view state
        ''' is off.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLabelPlayerIpDisplay() As TCAdmin.SDK.Web.UI.Label
            Dim ctrl As New TCAdmin.SDK.Web.UI.Label()
            LabelPlayerIpDisplay = ctrl
            ctrl.SkinID = "Label"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "LabelPlayerIpDisplay"
            ctrl.EnableViewState = False
            Return ctrl
        End Function

        ''' <summary>
        ''' Right FieldValue cell of the IP row, holding LabelPlayerIpDisplay.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control315() As System.Web.UI.HtmlControls.HtmlTableCell
            Dim cell As New System.Web.UI.HtmlControls.HtmlTableCell("td")
            CType(cell, System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldValue")
            Dim child As TCAdmin.SDK.Web.UI.Label
            Dim parser As System.Web.UI.IParserAccessor = cell
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                    "))
            child = __BuildControlLabelPlayerIpDisplay()
            parser.AddParsedSubObject(child)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                "))
            Return cell
        End Function

        ''' <summary>
        ''' Adds the IP row's cells, caption first and value second.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control313(cells As System.Web.UI.HtmlControls.HtmlTableCellCollection)
            Dim nameCell As System.Web.UI.HtmlControls.HtmlTableCell = __BuildControl__control314()
            cells.Add(nameCell)
            Dim valueCell As System.Web.UI.HtmlControls.HtmlTableCell = __BuildControl__control315()
            cells.Add(valueCell)
        End Sub

        ''' <summary>
        ''' Builds the IP row; the ID and member are spelled TRPlayerIP, with capital IP, unlike the
        ''' label IDs that use Ip, so lookups by ID must match that case.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlTRPlayerIP() As System.Web.UI.HtmlControls.HtmlTableRow
            Dim row As New System.Web.UI.HtmlControls.HtmlTableRow()
            TRPlayerIP = row
            row.ID = "TRPlayerIP"
            __BuildControl__control313(row.Cells)
            Return row
        End Function

        ''' <summary>
        ''' Caption "Ping:" for the player ping row.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLabelPlayerPing() As TCAdmin.SDK.Web.UI.Label
            Dim ctrl As New TCAdmin.SDK.Web.UI.Label()
            LabelPlayerPing = ctrl
            ctrl.SkinID = "Label"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "LabelPlayerPing"
            ctrl.EnableViewState = False
            ctrl.Text = "Ping:"
            Return ctrl
        End Function

        ''' <summary>
        ''' Left FieldName cell of the ping row, laid out as literal, LabelPlayerPing, literal.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control317() As System.Web.UI.HtmlControls.HtmlTableCell
            Dim cell As New System.Web.UI.HtmlControls.HtmlTableCell("td")
            CType(cell, System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldName")
            Dim child As TCAdmin.SDK.Web.UI.Label
            Dim parser As System.Web.UI.IParserAccessor = cell
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                    "))
            child = __BuildControlLabelPlayerPing()
            parser.AddParsedSubObject(child)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                "))
            Return cell
        End Function

        ''' <summary>
        ''' Value label for the ping; empty until code fills it on each request.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLabelPlayerPingDisplay() As TCAdmin.SDK.Web.UI.Label
            Dim ctrl As New TCAdmin.SDK.Web.UI.Label()
            LabelPlayerPingDisplay = ctrl
            ctrl.SkinID = "Label"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "LabelPlayerPingDisplay"
            ctrl.EnableViewState = False
            Return ctrl
        End Function

        ''' <summary>
        ''' Right FieldValue cell of the ping row, holding LabelPlayerPingDisplay.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control318() As System.Web.UI.HtmlControls.HtmlTableCell
            Dim cell As New System.Web.UI.HtmlControls.HtmlTableCell("td")
            CType(cell, System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldValue")
            Dim child As TCAdmin.SDK.Web.UI.Label
            Dim parser As System.Web.UI.IParserAccessor = cell
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                    "))
            child = __BuildControlLabelPlayerPingDisplay()
            parser.AddParsedSubObject(child)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                "))
            Return cell
        End Function

        ''' <summary>
        ''' Adds the ping row's cells, caption first and value second.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control316(cells As System.Web.UI.HtmlControls.HtmlTableCellCollection)
            Dim nameCell As System.Web.UI.HtmlControls.HtmlTableCell = __BuildControl__control317()
            cells.Add(nameCell)
            Dim valueCell As System.Web.UI.HtmlControls.HtmlTableCell = __BuildControl__control318()
            cells.Add(valueCell)
        End Sub

        ''' <summary>
        ''' Builds the ping row and keeps it in TRPlayerPing, so the row can be hidden as a unit.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlTRPlayerPing() As System.Web.UI.HtmlControls.HtmlTableRow
            Dim row As New System.Web.UI.HtmlControls.HtmlTableRow()
            TRPlayerPing = row
            row.ID = "TRPlayerPing"
            __BuildControl__control316(row.Cells)
            Return row
        End Function

        ''' <summary>
        ''' Caption "Login Time:" label; this builder returns a bare label and puts it in no cell or
        ''' row.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLabelPlayerLoginTime() As TCAdmin.SDK.Web.UI.Label
            Dim ctrl As New TCAdmin.SDK.Web.UI.Label()
            LabelPlayerLoginTime = ctrl
            ctrl.SkinID = "Label"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "LabelPlayerLoginTime"
            ctrl.EnableViewState = False
            ctrl.Text = "Login Time:"
            Return ctrl
        End Function

        ''' <summary>
        ''' Value label for the login time, empty and without view state, so its text must be set on
        ''' every request.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLabelPlayerLoginTimeDisplay() As TCAdmin.SDK.Web.UI.Label
            Dim ctrl As New TCAdmin.SDK.Web.UI.Label()
            LabelPlayerLoginTimeDisplay = ctrl
            ctrl.SkinID = "Label"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "LabelPlayerLoginTimeDisplay"
            ctrl.EnableViewState = False
            Return ctrl
        End Function

        ''' <summary>
        ''' Caption "Idle Time:" label, built on the same skin-then-properties pattern.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLabelPlayerIdleTime() As TCAdmin.SDK.Web.UI.Label
            Dim ctrl As New TCAdmin.SDK.Web.UI.Label()
            LabelPlayerIdleTime = ctrl
            ctrl.SkinID = "Label"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "LabelPlayerIdleTime"
            ctrl.EnableViewState = False
            ctrl.Text = "Idle Time:"
            Return ctrl
        End Function

        ''' <summary>
        ''' Value label for the idle time, empty and without view state.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLabelPlayerIdleTimeDisplay() As TCAdmin.SDK.Web.UI.Label
            Dim ctrl As New TCAdmin.SDK.Web.UI.Label()
            LabelPlayerIdleTimeDisplay = ctrl
            ctrl.SkinID = "Label"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "LabelPlayerIdleTimeDisplay"
            ctrl.EnableViewState = False
            Return ctrl
        End Function

        ''' <summary>
        ''' Caption "Channel:" for the player's current channel.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLabelPlayerChannel() As TCAdmin.SDK.Web.UI.Label
            Dim ctrl As New TCAdmin.SDK.Web.UI.Label()
            LabelPlayerChannel = ctrl
            ctrl.SkinID = "Label"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "LabelPlayerChannel"
            ctrl.EnableViewState = False
            ctrl.Text = "Channel:"
            Return ctrl
        End Function

        ''' <summary>
        ''' Unlike the other value labels, this one leaves EnableViewState at its default of True,
        ''' so text set in code is kept across postbacks instead of being lost. Its tooltip tells
        ''' the user that dragging moves the player to another channel.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLabelPlayerChannelDisplay() As TCAdmin.SDK.Web.UI.Label
            Dim ctrl As New TCAdmin.SDK.Web.UI.Label()
            LabelPlayerChannelDisplay = ctrl
            ctrl.SkinID = "Label"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "LabelPlayerChannelDisplay"
            ctrl.ToolTip = "The player's current channel. Drag to a different channel to switch to that channel."
            Return ctrl
        End Function

        ''' <summary>
        ''' Caption "Send Message:" for the message input.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLabelPlayerMessage() As TCAdmin.SDK.Web.UI.Label
            Dim ctrl As New TCAdmin.SDK.Web.UI.Label()
            LabelPlayerMessage = ctrl
            ctrl.SkinID = "Label"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "LabelPlayerMessage"
            ctrl.EnableViewState = False
            ctrl.Text = "Send Message:"
            Return ctrl
        End Function

        ''' <summary>
        ''' Text box for a message to the player, skinned with the "TextBox" skin.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlTextBoxPlayerMessage() As TCAdmin.SDK.Web.UI.TextBox
            Dim ctrl As New TCAdmin.SDK.Web.UI.TextBox()
            TextBoxPlayerMessage = ctrl
            ctrl.SkinID = "TextBox"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "TextBoxPlayerMessage"
            ' MaxLength renders as the input's maxlength attribute. It limits typing in the
            ' browser but is not checked on the server, so code reading Text cannot rely on it for
            ' length.
            ctrl.MaxLength = 255
            Return ctrl
        End Function

        ''' <summary>
        ''' Link button labelled "[ Go ]" that posts the form back when clicked; this builder sets
        ''' only its skin, text and tooltip, not its click handling.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLinkButtonPlayerMessage() As TCAdmin.SDK.Web.UI.LinkButton
            Dim ctrl As New TCAdmin.SDK.Web.UI.LinkButton()
            LinkButtonPlayerMessage = ctrl
            ctrl.SkinID = "LinkButton"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "LinkButtonPlayerMessage"
            ctrl.Text = "[ Go ]"
            ctrl.ToolTip = "Send a message to the player."
            Return ctrl
        End Function

        ''' <summary>
        ''' Caption "Ban:" for the ban controls.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLabelPlayerBan() As TCAdmin.SDK.Web.UI.Label
            Dim ctrl As New TCAdmin.SDK.Web.UI.Label()
            LabelPlayerBan = ctrl
            ctrl.SkinID = "Label"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "LabelPlayerBan"
            ctrl.EnableViewState = False
            ctrl.Text = "Ban:"
            Return ctrl
        End Function

        ''' <summary>
        ''' Input for the ban length. No range or format is set here, so any such settings come from
        ''' the skin named NumericTextBoxUInt applied just below. The ban button's tooltip says the
        ''' value is in minutes.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlNumericTextBoxPlayerBanTime() As TCAdmin.SDK.Web.UI.NumericTextBox
            Dim ctrl As New TCAdmin.SDK.Web.UI.NumericTextBox()
            NumericTextBoxPlayerBanTime = ctrl
            ctrl.SkinID = "NumericTextBoxUInt"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "NumericTextBoxPlayerBanTime"
            Return ctrl
        End Function

        ''' <summary>
        ''' Ban button labelled "[ Go ]". Its tooltip says it bans the player's IP from the
        ''' TeamSpeak service and that entering minutes gives a temporary ban; this builder itself
        ''' sets only the button's look and text.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLinkButtonPlayerBan() As TCAdmin.SDK.Web.UI.LinkButton
            Dim ctrl As New TCAdmin.SDK.Web.UI.LinkButton()
            LinkButtonPlayerBan = ctrl
            ctrl.SkinID = "LinkButton"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "LinkButtonPlayerBan"
            ctrl.Text = "[ Go ]"
            ctrl.ToolTip = "Ban the player's IP from the Teamspeak service. Enter the number of minutes for a temporary ban."
            Return ctrl
        End Function

    End Class

End Namespace
