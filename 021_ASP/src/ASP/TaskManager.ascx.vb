' Builds the control tree of a task-manager user control: a filter strip holding a message area,
' five status check boxes, a server selector, a service drop-down and an Apply link, placed above
' a month-view scheduler. FrameworkInitialize calls __BuildControlTree, which works down through
' nested builder methods. Each builder creates one control, stores it in the member field of the
' same name, applies the theme skin, sets its properties and adds its children in markup order
' through IParserAccessor, with literal HTML in between. An Ajax manager proxy decides which
' controls are refreshed by partial postbacks from the Apply link and from the scheduler. Inline
' client script can show a loading cover, and it opens a task dialog when an appointment is
' clicked.
Imports TaskScheduler = Web.TaskScheduler

Namespace ASP
    <System.Runtime.CompilerServices.CompilerGlobalScope()>
    Public Class interface_taskscheduler_usercontrols_taskmanager_ascx
        Inherits TaskScheduler.TaskManager1

        ''' <summary>
        ''' Shared across every instance in the application domain; the first constructor call sets
        ''' it to True, and no code in this class reads it anywhere other than the constructor.
        ''' </summary>
        Private Shared __initialized As Boolean

        <System.Diagnostics.DebuggerNonUserCode()>
        Public Sub New()
            ' Associates the instance with its markup location, so that relative URLs resolved by
            ' this control are based on that folder rather than on the folder of the hosting page.
            Me.AppRelativeVirtualPath = "~/Interface/TaskScheduler/UserControls/TaskManager.ascx"
            If Not __initialized Then
                __initialized = True
            End If
        End Sub

        ''' <summary>
        ''' DirectCast throws InvalidCastException instead of returning Nothing if the request's
        ''' profile object is not a DefaultProfile.
        ''' </summary>
        Protected ReadOnly Property Profile As System.Web.Profile.DefaultProfile
            Get
                Return DirectCast(Me.Context.Profile, System.Web.Profile.DefaultProfile)
            End Get
        End Property

        ''' <summary>
        ''' Returning False stops ASP.NET from wiring handlers such as Page_Load by method name. Any
        ''' handler this control needs must be attached explicitly.
        ''' </summary>
        Protected Overrides ReadOnly Property SupportAutoEvents As Boolean
            Get
                Return False
            End Get
        End Property

        ''' <summary>
        ''' Same casting rule as Profile: if the running application object is not a global_asax,
        ''' the cast throws rather than yielding Nothing.
        ''' </summary>
        Protected ReadOnly Property ApplicationInstance As global_asax
            Get
                Return DirectCast(Me.Context.ApplicationInstance, global_asax)
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control5() As Telerik.Web.UI.AjaxUpdatedControl
            Dim updatedControl As New Telerik.Web.UI.AjaxUpdatedControl()
            updatedControl.ControlID = "LinkButtonApply"
            Return updatedControl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control6() As Telerik.Web.UI.AjaxUpdatedControl
            Dim updatedControl As New Telerik.Web.UI.AjaxUpdatedControl()
            updatedControl.ControlID = "RadSchedulerTasks"
            Return updatedControl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control4(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
            ' Fills the update list for postbacks started by LinkButtonApply. Both the Apply link
            ' itself and the scheduler are re-rendered, in that order.
            Dim first As Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control5()
            __ctrl.Add(first)
            Dim second As Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control6()
            __ctrl.Add(second)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control3() As Telerik.Web.UI.AjaxSetting
            Dim setting As New Telerik.Web.UI.AjaxSetting()
            ' First Ajax setting: a postback from LinkButtonApply refreshes LinkButtonApply and
            ' RadSchedulerTasks, so new filter values are reflected in the scheduler without a
            ' full page reload.
            setting.AjaxControlID = "LinkButtonApply"
            __BuildControl__control4(setting.UpdatedControls)
            Return setting
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control9() As Telerik.Web.UI.AjaxUpdatedControl
            ' Creates a separate AjaxUpdatedControl for the scheduler instead of reusing the one
            ' from __BuildControl__control6, so each Ajax setting holds its own object in its
            ' UpdatedControls collection.
            Dim updatedControl As New Telerik.Web.UI.AjaxUpdatedControl()
            updatedControl.ControlID = "RadSchedulerTasks"
            Return updatedControl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control8(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
            Dim first As Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control9()
            __ctrl.Add(first)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control7() As Telerik.Web.UI.AjaxSetting
            Dim setting As New Telerik.Web.UI.AjaxSetting()
            ' Second Ajax setting: postbacks raised by the scheduler itself, such as navigation,
            ' refresh only the scheduler and leave the filter strip untouched.
            setting.AjaxControlID = "RadSchedulerTasks"
            __BuildControl__control8(setting.UpdatedControls)
            Return setting
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control2(ByVal __ctrl As Telerik.Web.UI.AjaxSettingsCollection)
            ' Setting order follows the markup: Apply link first, then scheduler. Both settings
            ' end up in the proxy's AjaxSettings collection.
            Dim first As Telerik.Web.UI.AjaxSetting = __BuildControl__control3()
            __ctrl.Add(first)
            Dim second As Telerik.Web.UI.AjaxSetting = __BuildControl__control7()
            __ctrl.Add(second)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRadAjaxManagerProxy1() As Telerik.Web.UI.RadAjaxManagerProxy
            Dim proxy As New Telerik.Web.UI.RadAjaxManagerProxy()
            ' The field is assigned before any configuration, so code that later reads
            ' RadAjaxManagerProxy1 gets this exact instance. The same assign-then-configure
            ' pattern is used by every builder below.
            RadAjaxManagerProxy1 = proxy
            proxy.ID = "RadAjaxManagerProxy1"
            __BuildControl__control2(proxy.AjaxSettings)
            Return proxy
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlMessage1() As Global.TCAdmin.SDK.Web.UI.Message
            Dim message As New Global.TCAdmin.SDK.Web.UI.Message()
            Message1 = message
            ' No SkinID is set on the message control, so only the theme's default skin for its
            ' type is applied. The other controls set SkinID first because the named skin is
            ' looked up when ApplyStyleSheetSkin runs.
            message.ApplyStyleSheetSkin(Me.Page)
            message.ID = "Message1"
            Return message
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLabelTaskFilter() As Global.TCAdmin.SDK.Web.UI.Label
            Dim label As New Global.TCAdmin.SDK.Web.UI.Label()
            LabelTaskFilter = label
            label.SkinID = "Label"
            label.ApplyStyleSheetSkin(Me.Page)
            label.ID = "LabelTaskFilter"
            ' View state is off because the caption is constant. Any text set from code at runtime
            ' has to be set again on every request or it reverts to this value after a postback.
            label.EnableViewState = False
            label.Text = "Task Filter:"
            Return label
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlCheckBoxNotExecuted() As Global.TCAdmin.SDK.Web.UI.CheckBox
            Dim checkBox As New Global.TCAdmin.SDK.Web.UI.CheckBox()
            CheckBoxNotExecuted = checkBox
            checkBox.SkinID = "CheckBox"
            checkBox.ApplyStyleSheetSkin(Me.Page)
            checkBox.ID = "CheckBoxNotExecuted"
            checkBox.Text = "Not executed"
            ' All five status boxes start checked, which is the first-visit state. On a postback
            ' the posted checked state replaces this default once postback data is loaded.
            checkBox.Checked = True
            Return checkBox
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlCheckBoxExecuting() As Global.TCAdmin.SDK.Web.UI.CheckBox
            Dim checkBox As New Global.TCAdmin.SDK.Web.UI.CheckBox()
            CheckBoxExecuting = checkBox
            checkBox.SkinID = "CheckBox"
            checkBox.ApplyStyleSheetSkin(Me.Page)
            checkBox.ID = "CheckBoxExecuting"
            checkBox.Text = "Executing"
            checkBox.Checked = True
            Return checkBox
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlCheckBoxCompleted() As Global.TCAdmin.SDK.Web.UI.CheckBox
            Dim checkBox As New Global.TCAdmin.SDK.Web.UI.CheckBox()
            CheckBoxCompleted = checkBox
            checkBox.SkinID = "CheckBox"
            checkBox.ApplyStyleSheetSkin(Me.Page)
            checkBox.ID = "CheckBoxCompleted"
            checkBox.Text = "Completed"
            checkBox.Checked = True
            Return checkBox
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlCheckBoxCanceled() As Global.TCAdmin.SDK.Web.UI.CheckBox
            Dim checkBox As New Global.TCAdmin.SDK.Web.UI.CheckBox()
            CheckBoxCanceled = checkBox
            checkBox.SkinID = "CheckBox"
            checkBox.ApplyStyleSheetSkin(Me.Page)
            checkBox.ID = "CheckBoxCanceled"
            checkBox.Text = "Canceled"
            checkBox.Checked = True
            Return checkBox
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlCheckBoxError() As Global.TCAdmin.SDK.Web.UI.CheckBox
            Dim checkBox As New Global.TCAdmin.SDK.Web.UI.CheckBox()
            CheckBoxError = checkBox
            checkBox.SkinID = "CheckBox"
            checkBox.ApplyStyleSheetSkin(Me.Page)
            checkBox.ID = "CheckBoxError"
            checkBox.Text = "Error"
            checkBox.Checked = True
            Return checkBox
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLabelServer() As Global.TCAdmin.SDK.Web.UI.Label
            Dim label As New Global.TCAdmin.SDK.Web.UI.Label()
            LabelServer = label
            label.SkinID = "Label"
            label.ApplyStyleSheetSkin(Me.Page)
            label.ID = "LabelServer"
            label.EnableViewState = False
            label.Text = "Server:"
            Return label
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlTRServerLabel() As System.Web.UI.HtmlControls.HtmlTableCell
            Dim cell As New System.Web.UI.HtmlControls.HtmlTableCell("td")
            TRServerLabel = cell
            ' The class attribute goes through IAttributeAccessor, so it is rendered exactly as
            ' written. That gives the cell the same FieldName styling as the literal cells around
            ' it.
            DirectCast(cell, System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldName")
            ' Giving the cell an ID makes it a server control whose visibility or attributes can
            ' be changed from code, unlike the literal <td> tags next to it. TRServers is built
            ' the same way for the selector cell.
            cell.ID = "TRServerLabel"
            Dim label As Global.TCAdmin.SDK.Web.UI.Label
            Dim parser As System.Web.UI.IParserAccessor = cell
            ' Literal whitespace only reproduces the markup's indentation in the rendered HTML and
            ' has no effect on layout.
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                    "))
            label = __BuildControlLabelServer()
            parser.AddParsedSubObject(label)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                "))
            Return cell
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlServers1() As interface_base_usercontrols_objectselection_servers_ascx
            Dim servers As New interface_base_usercontrols_objectselection_servers_ascx()
            Servers1 = servers
            ' A user control created with New must be initialized against the page, so that its
            ' own control tree is built and it is attached to this page before it takes part in
            ' the page lifecycle.
            servers.InitializeAsUserControl(Me.Page)
            servers.ID = "Servers1"
            ' Changing the server selection posts back immediately. The check boxes and the
            ' service drop-down set no AutoPostBack here, so their changes wait for the next
            ' postback, such as the one started by the Apply link.
            servers.AutoPostBack = True
            Return servers
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlTRServers() As System.Web.UI.HtmlControls.HtmlTableCell
            Dim cell As New System.Web.UI.HtmlControls.HtmlTableCell("td")
            TRServers = cell
            DirectCast(cell, System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldValue")
            cell.ID = "TRServers"
            Dim servers As interface_base_usercontrols_objectselection_servers_ascx
            Dim parser As System.Web.UI.IParserAccessor = cell
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                    "))
            servers = __BuildControlServers1()
            parser.AddParsedSubObject(servers)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                "))
            Return cell
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLabelService() As Global.TCAdmin.SDK.Web.UI.Label
            Dim label As New Global.TCAdmin.SDK.Web.UI.Label()
            LabelService = label
            label.SkinID = "Label"
            label.ApplyStyleSheetSkin(Me.Page)
            label.ID = "LabelService"
            label.EnableViewState = False
            label.Text = "Service:"
            Return label
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlDropDownListServices() As Global.TCAdmin.SDK.Web.UI.DropDownList
            Dim dropDown As New Global.TCAdmin.SDK.Web.UI.DropDownList()
            DropDownListServices = dropDown
            dropDown.SkinID = "DropDownList"
            dropDown.ApplyStyleSheetSkin(Me.Page)
            dropDown.ID = "DropDownListServices"
            ' The drop-down gets no items here, so any service entries must be added from code at
            ' runtime.
            Return dropDown
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLinkButtonApply() As Global.TCAdmin.SDK.Web.UI.LinkButton
            Dim linkButton As New Global.TCAdmin.SDK.Web.UI.LinkButton()
            LinkButtonApply = linkButton
            linkButton.SkinID = "LinkButton"
            linkButton.ApplyStyleSheetSkin(Me.Page)
            linkButton.ID = "LinkButtonApply"
            ' The ID set above must match the AjaxControlID and ControlID strings in the Ajax
            ' settings, or those settings no longer apply to this link.
            linkButton.Text = "[ Apply ]"
            Return linkButton
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRadPane1() As Telerik.Web.UI.RadPane
            Dim pane As New Telerik.Web.UI.RadPane()
            RadPane1 = pane
            pane.ApplyStyleSheetSkin(Me.Page)
            pane.ID = "RadPane1"
            ' Fixed top pane: scrolling is disabled, Locked prevents resizing, and the height
            ' below fixes it at 56 pixels, so the scheduler pane takes the remaining space.
            pane.Scrolling = Telerik.Web.UI.SplitterPaneScrolling.None
            pane.Locked = True
            Dim message As Global.TCAdmin.SDK.Web.UI.Message
            Dim labelService As Global.TCAdmin.SDK.Web.UI.Label
            Dim dropDownServices As Global.TCAdmin.SDK.Web.UI.DropDownList
            Dim linkApply As Global.TCAdmin.SDK.Web.UI.LinkButton
            Dim labelFilter As Global.TCAdmin.SDK.Web.UI.Label
            Dim checkNotExecuted, checkExecuting, checkCompleted, checkCanceled, checkError As Global.TCAdmin.SDK.Web.UI.CheckBox
            Dim cellServerLabel, cellServers As System.Web.UI.HtmlControls.HtmlTableCell
            Dim parser As System.Web.UI.IParserAccessor
            pane.Height = New System.Web.UI.WebControls.Unit(56.0R, System.Web.UI.WebControls.UnitType.Pixel)
            parser = pane
            ' Table tags are opened in one literal and closed in a later one, with server controls
            ' placed between them. Editing any of these strings must keep the rendered HTML
            ' balanced.
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        <table border=""0"" cellpadding=""0"" cellspacing=""0"" class=""Table"">" & vbCrLf & "            <tr>" & vbCrLf & "                <td class=""TCAdmin_VerticalSpacer"" colspan=""2"">" & vbCrLf & "                    "))
            message = __BuildControlMessage1()
            parser.AddParsedSubObject(message)
            ' The first row holds only the message control, in a cell spanning two columns. The
            ' second row starts here with the filter caption in a FieldName cell.
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                </td>" & vbCrLf & "            </tr>" & vbCrLf & "            <tr>" & vbCrLf & "                <td class=""FieldName"">" & vbCrLf & "                    "))
            labelFilter = __BuildControlLabelTaskFilter()
            parser.AddParsedSubObject(labelFilter)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                </td>" & vbCrLf & "                <td class=""FieldValue"">" & vbCrLf & "                   "))
            checkNotExecuted = __BuildControlCheckBoxNotExecuted()
            parser.AddParsedSubObject(checkNotExecuted)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                   "))
            checkExecuting = __BuildControlCheckBoxExecuting()
            parser.AddParsedSubObject(checkExecuting)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                   "))
            checkCompleted = __BuildControlCheckBoxCompleted()
            parser.AddParsedSubObject(checkCompleted)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                   "))
            checkCanceled = __BuildControlCheckBoxCanceled()
            parser.AddParsedSubObject(checkCanceled)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                   "))
            checkError = __BuildControlCheckBoxError()
            parser.AddParsedSubObject(checkError)
            ' After the last status check box the checkbox cell is closed, and the server label
            ' and selector cells follow as server-side table cells rather than literal tags.
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                </td>" & vbCrLf & "                "))
            cellServerLabel = __BuildControlTRServerLabel()
            parser.AddParsedSubObject(cellServerLabel)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                "))
            cellServers = __BuildControlTRServers()
            parser.AddParsedSubObject(cellServers)
            ' The TRServers cell renders its own closing </td>, so this literal begins directly
            ' with the next cell for the service caption.
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                <td class=""FieldName"">" & vbCrLf & "                    "))
            labelService = __BuildControlLabelService()
            parser.AddParsedSubObject(labelService)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                </td>" & vbCrLf & "                <td class=""FieldValue"">" & vbCrLf & "                    "))
            dropDownServices = __BuildControlDropDownListServices()
            parser.AddParsedSubObject(dropDownServices)
            ' The Apply link sits in its own cell, preceded by a non-breaking space. A final
            ' literal closes the row, adds a spacer row and closes the table.
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                </td>" & vbCrLf & "                <td class=""FieldName"">" & vbCrLf & "                    &nbsp;"))
            linkApply = __BuildControlLinkButtonApply()
            parser.AddParsedSubObject(linkApply)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                </td>" & vbCrLf & "            </tr>" & vbCrLf & "            <tr>" & vbCrLf & "                <td class=""TCAdmin_VerticalSpacer"" colspan=""2"">" & vbCrLf & "                </td>" & vbCrLf & "            </tr>" & vbCrLf & "        </table>" & vbCrLf & "    "))
            Return pane
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control10(ByVal __ctrl As Telerik.Web.UI.TimelineViewSettings)
            ' Removes the timeline view from the views a user can switch to. The scheduler still
            ' opens in the month view chosen by its builder.
            __ctrl.UserSelectable = False
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control11(ByVal __ctrl As Telerik.Web.UI.SchedulerStrings)
            ' Runs after the direct assignment in __BuildControlRadSchedulerTasks and sets the
            ' same text. If the two ever differ, the value set here is the one that stays.
            __ctrl.ConfirmDeleteText = "Are you sure you want to delete this task?"
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRadSchedulerTasks() As Telerik.Web.UI.RadScheduler
            Dim scheduler As New Telerik.Web.UI.RadScheduler()
            RadSchedulerTasks = scheduler
            scheduler.SkinID = "RadScheduler"
            scheduler.ApplyStyleSheetSkin(Me.Page)
            scheduler.ID = "RadSchedulerTasks"
            ' Start and end both come from FilterTime, so each task appears as a zero-length
            ' appointment at that moment. For example, a task whose FilterTime is 14:00 shows as
            ' an appointment from 14:00 to 14:00.
            scheduler.DataEndField = "FilterTime"
            ' TaskId becomes each appointment's ID, which the client click handler passes to
            ' TCAdmin.TaskManager.showTaskDialog.
            scheduler.DataKeyField = "TaskId"
            scheduler.DataStartField = "FilterTime"
            scheduler.DataSubjectField = "Name"
            ' Percentage height makes the scheduler fill the bottom pane, which in turn takes
            ' whatever space the splitter leaves below the 56-pixel filter strip.
            scheduler.Height = New System.Web.UI.WebControls.Unit(100.0R, System.Web.UI.WebControls.UnitType.Percentage)
            scheduler.SelectedView = Telerik.Web.UI.SchedulerViewType.MonthView
            scheduler.Localization.ConfirmDeleteText = "Are you sure you want to delete this task?"
            ' Names a JavaScript function that is defined in the closing script block of
            ' __BuildControlTree. Renaming either one without the other breaks appointment clicks
            ' in the browser.
            scheduler.OnClientAppointmentClick = "OnClientAppointmentClick"
            ' Editing and inserting are turned off, so the scheduler only displays tasks. Clicking
            ' an appointment goes to the client dialog instead of the built-in edit form.
            scheduler.AllowEdit = False
            scheduler.AllowInsert = False
            scheduler.ShowFullTime = True
            scheduler.ShowFooter = False
            scheduler.ShowAllDayRow = False
            ' The timeline settings and the localization strings are applied after the direct
            ' property assignments, so any value set in both places ends up as the one from these
            ' helpers.
            __BuildControl__control10(scheduler.TimelineView)
            __BuildControl__control11(scheduler.Localization)
            Return scheduler
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRadPane2() As Telerik.Web.UI.RadPane
            Dim pane As New Telerik.Web.UI.RadPane()
            RadPane2 = pane
            pane.SkinID = "RadPane"
            pane.ApplyStyleSheetSkin(Me.Page)
            pane.ID = "RadPane2"
            pane.Scrolling = Telerik.Web.UI.SplitterPaneScrolling.None
            Dim scheduler As Telerik.Web.UI.RadScheduler
            Dim parser As System.Web.UI.IParserAccessor = pane
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "       "))
            ' The bottom pane contains only the scheduler, with its own theme skin and no
            ' scrolling. Because of that, the scheduler's 100% height is what fills the pane.
            scheduler = __BuildControlRadSchedulerTasks()
            parser.AddParsedSubObject(scheduler)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    "))
            Return pane
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRadSplitter1() As Telerik.Web.UI.RadSplitter
            Dim splitter As New Telerik.Web.UI.RadSplitter()
            RadSplitter1 = splitter
            splitter.SkinID = "RadSplitter"
            splitter.ApplyStyleSheetSkin(Me.Page)
            splitter.ID = "RadSplitter1"
            ' Horizontal orientation stacks the two panes vertically, with the filter strip on
            ' top. EndPane resize mode means that when the splitter is resized, the change is
            ' taken up by the last pane, the scheduler.
            splitter.Orientation = System.Web.UI.WebControls.Orientation.Horizontal
            splitter.ResizeMode = Telerik.Web.UI.SplitterResizeMode.EndPane
            splitter.BorderSize = 0
            ' The splitter stays hidden until its client-side initialization has sized the panes,
            ' so the page does not briefly show an unsized layout.
            splitter.VisibleDuringInit = False
            Dim topPane, bottomPane As Telerik.Web.UI.RadPane
            Dim parser As System.Web.UI.IParserAccessor = splitter
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    "))
            topPane = __BuildControlRadPane1()
            parser.AddParsedSubObject(topPane)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    "))
            bottomPane = __BuildControlRadPane2()
            parser.AddParsedSubObject(bottomPane)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf))
            Return splitter
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlPanelContainer() As Global.TCAdmin.SDK.Web.UI.Panel
            Dim panel As New Global.TCAdmin.SDK.Web.UI.Panel()
            PanelContainer = panel
            panel.SkinID = "Panel"
            panel.ApplyStyleSheetSkin(Me.Page)
            panel.ID = "PanelContainer"
            panel.IsHeaderContainer = True
            Dim splitter As Telerik.Web.UI.RadSplitter
            Dim parser As System.Web.UI.IParserAccessor = panel
            ' The splitter is wrapped in a div with overflow hidden, preceded by an empty div. The
            ' DontChangeOverFlow attribute is written out as-is for client code to read.
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    <div>" & vbCrLf & "    </div>" & vbCrLf & "    <div style=""overflow:hidden;"" DontChangeOverFlow=""true"">" & vbCrLf & " "))
            splitter = __BuildControlRadSplitter1()
            parser.AddParsedSubObject(splitter)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    </div>" & vbCrLf))
            Return panel
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControlTree(ByVal __ctrl As interface_taskscheduler_usercontrols_taskmanager_ascx)
            Dim proxy As Telerik.Web.UI.RadAjaxManagerProxy
            Dim panel As Global.TCAdmin.SDK.Web.UI.Panel
            Dim parser As System.Web.UI.IParserAccessor = __ctrl
            ' This script is emitted first and runs inline as the browser parses it. It calls
            ' showPageLoadingCover on the body only when window.FullScreenMode is truthy, before
            ' the rest of the control's markup is rendered.
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "<script type=""text/javascript"">" & vbCrLf & "    function taskManagerPageInit() {" & vbCrLf & "        TCAdmin.LayoutManager.showPageLoadingCover(""body"");" & vbCrLf & "    }" & vbCrLf & "    if (window.FullScreenMode) {" & vbCrLf & "        taskManagerPageInit();" & vbCrLf & "    }" & vbCrLf & "</script>" & vbCrLf))
            ' The Ajax proxy is added before the panel, so its settings are part of the tree
            ' before the controls they name, LinkButtonApply and RadSchedulerTasks, are created
            ' inside the panel.
            proxy = __BuildControlRadAjaxManagerProxy1()
            parser.AddParsedSubObject(proxy)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf))
            panel = __BuildControlPanelContainer()
            parser.AddParsedSubObject(panel)
            ' Defines the global handler named by OnClientAppointmentClick. It reads the clicked
            ' appointment's ID, which is the task's TaskId, and passes it to
            ' TCAdmin.TaskManager.showTaskDialog.
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "<script type=""text/javascript"">   " & vbCrLf & "  function OnClientAppointmentClick(sender, eventArgs)" & vbCrLf & "  {" & vbCrLf & "      TCAdmin.TaskManager.showTaskDialog(eventArgs.get_appointment().get_id());" & vbCrLf & "  }" & vbCrLf & "</script>"))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Protected Overrides Sub FrameworkInitialize()
            ' The base initialization runs first, then the whole tree is built once per instance.
            ' Every control field is Nothing until this method has run, so code that uses those
            ' fields must run later in the lifecycle, such as in Init or Load.
            MyBase.FrameworkInitialize()
            __BuildControlTree(Me)
        End Sub
    End Class
End Namespace
