' Builds the control tree for the support settings user control, a tab strip over a multi-page
' with three page views: general settings, global settings and a categories grid. Each private
' builder function creates one control, stores it in the matching field inherited from the base
' class, sets its properties and returns it to the builder of its parent, which adds it as a
' child. FrameworkInitialize is the entry point: it sets the shared string resource pointer and
' then calls __BuildControlTree, which in turn calls every other builder. Some markup and part of
' the client script come from that string resource, so the pointer must be set before any builder
' runs.
Option Strict On
Option Explicit On

Imports Web.Base
Imports System.Web.Profile
Imports System.Web.Caching
Imports Web.Support

Namespace ASP

''' <summary>
''' Holds no settings logic of its own; it inherits the settings behavior from SupportSettings1 and
''' only adds page wiring, the child control tree and the render code for the script block.
''' </summary>
<Global.System.Runtime.CompilerServices.CompilerGlobalScope()> _
Public Class interface_support_usercontrols_supportsettings_ascx
    Inherits Global.Web.Support.SupportSettings1

    ''' <summary>
    ''' Shared across all instances in the application domain, so the string resource is read only
    ''' by the first instance constructed.
    ''' </summary>
    Private Shared __initialized As Boolean

    ''' <summary>
    ''' Cached result of ReadStringResource, shared by every instance; FrameworkInitialize hands it
    ''' to SetStringResourcePointer so resource-based literals and WriteUTF8ResourceString can read
    ''' from it.
    ''' </summary>
    Private Shared __stringResource As Object

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Sub New()
        ' Runs the base constructor first so the inherited control is fully set up before the
        ' virtual path and resource cache are touched.
        MyBase.New
        ' Gives the control its application-relative path so relative URLs and skin or theme
        ' lookups resolve as if the control had been loaded from that .ascx file.
        Me.AppRelativeVirtualPath = "~/Interface/Support/UserControls/SupportSettings.ascx"
        ' Check-then-set on a shared flag: the first instance reads the resource and flips the
        ' flag, and every later instance skips straight past and reuses the cached object in
        ' __stringResource.
        If (Global.ASP.interface_support_usercontrols_supportsettings_ascx.__initialized = false) Then
            Global.ASP.interface_support_usercontrols_supportsettings_ascx.__stringResource = Me.ReadStringResource
            Global.ASP.interface_support_usercontrols_supportsettings_ascx.__initialized = true
        End If
    End Sub

    '''<summary>
    '''Profile property.
    '''</summary>
    '''<remarks>
    '''Auto-generated property.
    '''</remarks>
    Protected ReadOnly Property Profile() As DefaultProfile
        Get
            ' CType performs a checked cast, so if the request's profile is not a DefaultProfile
            ' this throws InvalidCastException instead of returning Nothing.
            Return CType(Me.Context.Profile,DefaultProfile)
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
            ' Returning False turns off automatic event wire-up, so methods named like Page_Load
            ' are not bound by name; any handler in the base class must be attached explicitly,
            ' for example with a Handles clause.
            Dim autoEventWireupValue As Boolean = false
            Return autoEventWireupValue
        End Get
    End Property

    '''<summary>
    '''ApplicationInstance property.
    '''</summary>
    '''<remarks>
    '''Auto-generated property.
    '''</remarks>
    Protected ReadOnly Property ApplicationInstance() As global_asax
        Get
            ' Checked cast of the running HttpApplication to global_asax; it throws
            ' InvalidCastException if the application object is of another type.
            Return CType(Me.Context.ApplicationInstance,global_asax)
        End Get
    End Property

    '''<summary>
    '''TabSupportSettings control.
    '''</summary>
    '''<remarks>
    '''Auto-generated control.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlTabSupportSettings() As Global.Telerik.Web.UI.RadTab

        Dim __ctrl As Global.Telerik.Web.UI.RadTab

        __ctrl = New Global.Telerik.Web.UI.RadTab

        ' The field is assigned before any property is set, so the base class can reach this tab
        ' through TabSupportSettings as soon as the builder has run.
        Me.TabSupportSettings = __ctrl

        ' No SkinID is set for the tabs, so ApplyStyleSheetSkin applies whatever default skin the
        ' page theme defines for RadTab.
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.Text = "General Settings"
        ' Must equal the ID of a page view inside the multi-page named by the tab strip's
        ' MultiPageID; here it pairs with the view built by __BuildControlPageViewSupportSettings.
        __ctrl.PageViewID = "PageViewSupportSettings"
        ' The ID is set through IAttributeAccessor, so it goes through the same path a markup
        ' attribute on the tab would take rather than through a typed property.
        CType(__ctrl,Global.System.Web.UI.IAttributeAccessor).SetAttribute("ID", "TabSupportSettings")

        Return __ctrl
    End Function

    '''<summary>
    '''TabGlobalSettings control.
    '''</summary>
    '''<remarks>
    '''Auto-generated control.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlTabGlobalSettings() As Global.Telerik.Web.UI.RadTab

        Dim __ctrl As Global.Telerik.Web.UI.RadTab

        __ctrl = New Global.Telerik.Web.UI.RadTab

        Me.TabGlobalSettings = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.Text = "Global Settings"
        ' This value matches the ID set in __BuildControlPageViewGobalSettings character for
        ' character; if either is renamed, the other must change with it or the tab will no longer
        ' switch to its page view.
        __ctrl.PageViewID = "PageViewGobalSettings"
        CType(__ctrl,Global.System.Web.UI.IAttributeAccessor).SetAttribute("ID", "TabGlobalSettings")

        Return __ctrl
    End Function

    '''<summary>
    '''TabSupportCategories control.
    '''</summary>
    '''<remarks>
    '''Auto-generated control.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlTabSupportCategories() As Global.Telerik.Web.UI.RadTab

        Dim __ctrl As Global.Telerik.Web.UI.RadTab

        __ctrl = New Global.Telerik.Web.UI.RadTab

        Me.TabSupportCategories = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.Text = "Support Departments"
        ' Pairs this tab with the categories page view that hosts the grid.
        __ctrl.PageViewID = "PageViewSupportCategories"
        CType(__ctrl,Global.System.Web.UI.IAttributeAccessor).SetAttribute("ID", "TabSupportCategories")

        Return __ctrl
    End Function

    '''<summary>
    '''Auto-generated method.
    '''</summary>
    '''<remarks>
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control2(ByVal __ctrl As Global.Telerik.Web.UI.RadTabCollection)

        Dim __ctrl1 As Global.Telerik.Web.UI.RadTab

        ' Tabs are added in a fixed order, which sets their indexes: 0 general settings, 1 global
        ' settings, 2 support departments. SelectedIndex on the strip refers to these positions.
        __ctrl1 = Me.__BuildControlTabSupportSettings

        __ctrl.Add(__ctrl1)

        Dim __ctrl2 As Global.Telerik.Web.UI.RadTab

        __ctrl2 = Me.__BuildControlTabGlobalSettings

        __ctrl.Add(__ctrl2)

        Dim __ctrl3 As Global.Telerik.Web.UI.RadTab

        __ctrl3 = Me.__BuildControlTabSupportCategories

        __ctrl.Add(__ctrl3)

    End Sub

    '''<summary>
    '''RadTabStripSupportSettings control.
    '''</summary>
    '''<remarks>
    '''Auto-generated control.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlRadTabStripSupportSettings() As Global.Telerik.Web.UI.RadTabStrip

        Dim __ctrl As Global.Telerik.Web.UI.RadTabStrip

        __ctrl = New Global.Telerik.Web.UI.RadTabStrip

        Me.RadTabStripSupportSettings = __ctrl

        ' SkinID is set before ApplyStyleSheetSkin because the skin lookup uses it; the same order
        ' is kept in every builder that names a skin.
        __ctrl.SkinID = "RadTabStrip"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "RadTabStripSupportSettings"
        ' Links the strip to the multi-page by ID, so clicking a tab shows the page view named by
        ' that tab's PageViewID.
        __ctrl.MultiPageID = "RadMultiPageSupportSettings"
        ' Index 0 selects the general settings tab first, consistent with
        ' PageViewSupportSettings.Selected and the multi-page's SelectedIndex of 0, so the tab and
        ' the visible view agree on first load.
        __ctrl.SelectedIndex = 0
        ' The tabs are filled after the strip's own properties are set, so each new tab is added
        ' into an already configured strip.
        Me.__BuildControl__control2(__ctrl.Tabs)

        Return __ctrl
    End Function

    '''<summary>
    '''TabToolBar1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated control.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlTabToolBar1() As Global.ASP.interface_base_usercontrols_tabtoolbar_ascx

        Dim __ctrl As Global.ASP.interface_base_usercontrols_tabtoolbar_ascx

        __ctrl = New Global.ASP.interface_base_usercontrols_tabtoolbar_ascx

        Me.TabToolBar1 = __ctrl

        ' Initializes the nested user control against this page so it builds its own child
        ' controls before it is added to the tree; the ID is set afterwards.
        __ctrl.InitializeAsUserControl(Me.Page)
        __ctrl.ID = "TabToolBar1"

        Return __ctrl
    End Function

    '''<summary>
    '''CheckBoxEnableSupport control.
    '''</summary>
    '''<remarks>
    '''Auto-generated control.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlCheckBoxEnableSupport() As Global.TCAdmin.SDK.Web.UI.CheckBox

        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.CheckBox

        __ctrl = New Global.TCAdmin.SDK.Web.UI.CheckBox

        Me.CheckBoxEnableSupport = __ctrl

        __ctrl.SkinID = "CheckBox"
        ' Applies the CheckBox skin from the page theme; properties set after this line, such as
        ' Text and ToolTip, override anything the skin provides.
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "CheckBoxEnableSupport"
        __ctrl.Text = "Enabled"
        __ctrl.ToolTip = "Enable or disable the built in support ticket system."

        Return __ctrl
    End Function

    '''<summary>
    '''CheckBoxAssignToFirstViewer control.
    '''</summary>
    '''<remarks>
    '''Auto-generated control.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlCheckBoxAssignToFirstViewer() As Global.TCAdmin.SDK.Web.UI.CheckBox

        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.CheckBox

        __ctrl = New Global.TCAdmin.SDK.Web.UI.CheckBox

        Me.CheckBoxAssignToFirstViewer = __ctrl

        __ctrl.SkinID = "CheckBox"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "CheckBoxAssignToFirstViewer"
        __ctrl.Text = "Assign ticket to the first admin/subadmin that reads it"
        ' The tooltip text is split across two string pieces joined with the line-continuation
        ' operator; the break falls inside a word, so edits must keep both halves together.
        __ctrl.ToolTip = "If the subadmin has 'Unassign own tickets' and 'Assign tickets' permission he ca" & _
            "n assign it to a different admin/subadmin."

        Return __ctrl
    End Function

    '''<summary>
    '''CheckBoxDeleteUserTickets control.
    '''</summary>
    '''<remarks>
    '''Auto-generated control.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlCheckBoxDeleteUserTickets() As Global.TCAdmin.SDK.Web.UI.CheckBox

        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.CheckBox

        __ctrl = New Global.TCAdmin.SDK.Web.UI.CheckBox

        Me.CheckBoxDeleteUserTickets = __ctrl

        __ctrl.SkinID = "CheckBox"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "CheckBoxDeleteUserTickets"
        __ctrl.Text = "Delete tickets when user is deleted"
        __ctrl.ToolTip = "Deletes all the user's tickets when the user is deleted."

        Return __ctrl
    End Function

    '''<summary>
    '''LabelDisplayName control.
    '''</summary>
    '''<remarks>
    '''Auto-generated control.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLabelDisplayName() As Global.TCAdmin.SDK.Web.UI.Label

        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Label

        __ctrl = New Global.TCAdmin.SDK.Web.UI.Label

        Me.LabelDisplayName = __ctrl

        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelDisplayName"
        __ctrl.Text = "Display Name:"
        ' View state is off for the label, so its text comes from these assignments on every
        ' request and any change made in code lasts only until the next postback.
        __ctrl.EnableViewState = false

        Return __ctrl
    End Function

    '''<summary>
    '''DropDownlistDisplayName control.
    '''</summary>
    '''<remarks>
    '''Auto-generated control.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlDropDownlistDisplayName() As Global.TCAdmin.SDK.Web.UI.DropDownList

        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.DropDownList

        __ctrl = New Global.TCAdmin.SDK.Web.UI.DropDownList

        Me.DropDownlistDisplayName = __ctrl

        __ctrl.SkinID = "DropDownList"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "DropDownlistDisplayName"
        __ctrl.ToolTip = "Name shown to the user in the ticket's history."
        ' The enum is named by assembly and type strings, not by a compile-time reference, so
        ' renaming or moving that enum will not show up as a build error here.
        __ctrl.EnumAssembly = "TCAdmin.Support.SDK"
        __ctrl.EnumType = "TCAdmin.Support.SDK.Resources.Objects.UserDisplayName"

        Return __ctrl
    End Function

    '''<summary>
    '''LabelAutoCloseTickets control.
    '''</summary>
    '''<remarks>
    '''Auto-generated control.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLabelAutoCloseTickets() As Global.TCAdmin.SDK.Web.UI.Label

        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Label

        __ctrl = New Global.TCAdmin.SDK.Web.UI.Label

        Me.LabelAutoCloseTickets = __ctrl

        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelAutoCloseTickets"
        __ctrl.Text = "Auto Close Tickets:"
        __ctrl.EnableViewState = false

        Return __ctrl
    End Function

    '''<summary>
    '''NumericTextBoxAutoCloseTickets control.
    '''</summary>
    '''<remarks>
    '''Auto-generated control.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlNumericTextBoxAutoCloseTickets() As Global.TCAdmin.SDK.Web.UI.NumericTextBox

        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.NumericTextBox

        __ctrl = New Global.TCAdmin.SDK.Web.UI.NumericTextBox

        Me.NumericTextBoxAutoCloseTickets = __ctrl

        ' Uses the NumericTextBoxUInt skin from the theme; the tooltip describes the value as
        ' days, with 0 meaning the automatic close is off.
        __ctrl.SkinID = "NumericTextBoxUInt"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "NumericTextBoxAutoCloseTickets"
        __ctrl.ToolTip = "Specify the number of days to wait before the ticket is closed automatically aft" & _
            "er it has been answered. Set to 0 to disable."

        Return __ctrl
    End Function

    '''<summary>
    '''Auto-generated method.
    '''</summary>
    '''<remarks>
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control4() As Global.System.Web.UI.HtmlControls.HtmlTableCell

        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell

        ' A plain table cell with the tag name td; it is the left, empty label column of the
        ' reminder row.
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")

        ' The class is set through IAttributeAccessor so it renders as a raw class attribute on
        ' the td, matching the FieldName cells written as literal markup elsewhere.
        CType(__ctrl,Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldName")

        Return __ctrl
    End Function

    '''<summary>
    '''LabelTeamSpeak3Reminder control.
    '''</summary>
    '''<remarks>
    '''Auto-generated control.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLabelTeamSpeak3Reminder() As Global.TCAdmin.SDK.Web.UI.Label

        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Label

        __ctrl = New Global.TCAdmin.SDK.Web.UI.Label

        Me.LabelTeamSpeak3Reminder = __ctrl

        ' Unlike the other labels, no SkinID is set here, so the theme's default Label skin
        ' applies.
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.EnableViewState = false
        __ctrl.ID = "LabelTeamSpeak3Reminder"
        ' HtmlEncode is off so the anchor tag in Text renders as a working link rather than as
        ' escaped text; any edit to Text must stay well-formed HTML.
        __ctrl.HtmlEncode = false
        __ctrl.Text = "The auto close feature requires the <a class='HyperLink' href='http://help.panel" & _
            ".example/Support_System#Configure_the_Recurring_Task' target='_blank'>support sys" & _
            "tem recurring task</a>."

        Return __ctrl
    End Function

    '''<summary>
    '''Auto-generated method.
    '''</summary>
    '''<remarks>
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control5() As Global.System.Web.UI.HtmlControls.HtmlTableCell

        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")

        CType(__ctrl,Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldValue")

        Dim __parser As Global.System.Web.UI.IParserAccessor

        __parser = CType(__ctrl,Global.System.Web.UI.IParserAccessor)

        ' The opening and closing div are separate literals around the label, so they must stay in
        ' this order or the div will not wrap the label.
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("<div class=""Validator"" style=""padding-top:5px;"">"))

        Dim __ctrl1 As Global.TCAdmin.SDK.Web.UI.Label

        __ctrl1 = Me.__BuildControlLabelTeamSpeak3Reminder

        __parser.AddParsedSubObject(__ctrl1)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("</div>"))

        Return __ctrl
    End Function

    '''<summary>
    '''Auto-generated method.
    '''</summary>
    '''<remarks>
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control3(ByVal __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCellCollection)

        Dim __ctrl1 As Global.System.Web.UI.HtmlControls.HtmlTableCell

        ' The empty name cell is added before the value cell so the reminder text lines up under
        ' the value column of the rows above.
        __ctrl1 = Me.__BuildControl__control4

        __ctrl.Add(__ctrl1)

        Dim __ctrl2 As Global.System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl2 = Me.__BuildControl__control5

        __ctrl.Add(__ctrl2)

    End Sub

    '''<summary>
    '''TRRecurringTaskReminder control.
    '''</summary>
    '''<remarks>
    '''Auto-generated control.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlTRRecurringTaskReminder() As Global.System.Web.UI.HtmlControls.HtmlTableRow

        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableRow

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableRow

        Me.TRRecurringTaskReminder = __ctrl

        __ctrl.ID = "TRRecurringTaskReminder"
        ' The row starts hidden; with Visible false neither the row nor its cells and reminder
        ' label are rendered until some code sets it visible.
        __ctrl.Visible = false
        ' Cells are added after the row is hidden; visibility is inherited, so the cells render
        ' only when the row does.
        Me.__BuildControl__control3(__ctrl.Cells)

        Return __ctrl
    End Function

    '''<summary>
    '''RecordInformation1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated control.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlRecordInformation1() As Global.ASP.interface_base_usercontrols_recordinformation_ascx

        Dim __ctrl As Global.ASP.interface_base_usercontrols_recordinformation_ascx

        __ctrl = New Global.ASP.interface_base_usercontrols_recordinformation_ascx

        Me.RecordInformation1 = __ctrl

        ' Same initialization as the toolbar: the nested user control is tied to this page and
        ' builds its own content before being placed in the panel.
        __ctrl.InitializeAsUserControl(Me.Page)
        __ctrl.ID = "RecordInformation1"

        Return __ctrl
    End Function

    '''<summary>
    '''PanelGeneralSettingsContainer control.
    '''</summary>
    '''<remarks>
    '''Auto-generated control.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlPanelGeneralSettingsContainer() As Global.TCAdmin.SDK.Web.UI.Panel

        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Panel

        __ctrl = New Global.TCAdmin.SDK.Web.UI.Panel

        Me.PanelGeneralSettingsContainer = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "PanelGeneralSettingsContainer"

        Dim __parser As Global.System.Web.UI.IParserAccessor

        __parser = CType(__ctrl,Global.System.Web.UI.IParserAccessor)

        ' The opening markup for this panel, including the table that the literal strings below
        ' close, is not written inline here but read from the shared string resource set up in
        ' FrameworkInitialize.
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(1124, 383, true))

        Dim __ctrl1 As Global.TCAdmin.SDK.Web.UI.CheckBox

        ' Children are added in render order; each checkbox sits in a FieldValue cell that the
        ' preceding resource or literal markup opened.
        __ctrl1 = Me.__BuildControlCheckBoxEnableSupport

        __parser.AddParsedSubObject(__ctrl1)

        ' Closes the enable checkbox's cell and row, then opens a new row with an empty name cell
        ' and a value cell for the next checkbox; the CR LF pairs only keep the rendered source
        ' readable.
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & _
                Global.Microsoft.VisualBasic.ChrW(13) & _
                Global.Microsoft.VisualBasic.ChrW(10) & _
                "                    </td>" & _
                Global.Microsoft.VisualBasic.ChrW(13) & _
                Global.Microsoft.VisualBasic.ChrW(10) & _
                "                </tr>" & _
                Global.Microsoft.VisualBasic.ChrW(13) & _
                Global.Microsoft.VisualBasic.ChrW(10) & _
                "                <tr>" & _
                Global.Microsoft.VisualBasic.ChrW(13) & _
                Global.Microsoft.VisualBasic.ChrW(10) & _
                "                    <td class=""FieldName"">" & _
                Global.Microsoft.VisualBasic.ChrW(13) & _
                Global.Microsoft.VisualBasic.ChrW(10) & _
                "                    </td>" & _
                Global.Microsoft.VisualBasic.ChrW(13) & _
                Global.Microsoft.VisualBasic.ChrW(10) & _
                "                    <td class=""FieldValue"">" & _
                Global.Microsoft.VisualBasic.ChrW(13) & _
                Global.Microsoft.VisualBasic.ChrW(10) & _
                "                        "))

        Dim __ctrl2 As Global.TCAdmin.SDK.Web.UI.CheckBox

        ' The assign-to-first-viewer checkbox lands inside the FieldValue cell opened by the
        ' literal just before it.
        __ctrl2 = Me.__BuildControlCheckBoxAssignToFirstViewer

        __parser.AddParsedSubObject(__ctrl2)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & _
                Global.Microsoft.VisualBasic.ChrW(13) & _
                Global.Microsoft.VisualBasic.ChrW(10) & _
                "                    </td>" & _
                Global.Microsoft.VisualBasic.ChrW(13) & _
                Global.Microsoft.VisualBasic.ChrW(10) & _
                "                </tr>" & _
                Global.Microsoft.VisualBasic.ChrW(13) & _
                Global.Microsoft.VisualBasic.ChrW(10) & _
                "                <tr>" & _
                Global.Microsoft.VisualBasic.ChrW(13) & _
                Global.Microsoft.VisualBasic.ChrW(10) & _
                "                    <td class=""FieldName"">" & _
                Global.Microsoft.VisualBasic.ChrW(13) & _
                Global.Microsoft.VisualBasic.ChrW(10) & _
                "                    </td>" & _
                Global.Microsoft.VisualBasic.ChrW(13) & _
                Global.Microsoft.VisualBasic.ChrW(10) & _
                "                    <td class=""FieldValue"">" & _
                Global.Microsoft.VisualBasic.ChrW(13) & _
                Global.Microsoft.VisualBasic.ChrW(10) & _
                "                        "))

        Dim __ctrl3 As Global.TCAdmin.SDK.Web.UI.CheckBox

        __ctrl3 = Me.__BuildControlCheckBoxDeleteUserTickets

        __parser.AddParsedSubObject(__ctrl3)

        ' After the delete-tickets checkbox the pattern changes: the next row opens only a
        ' FieldName cell, because the display name row carries a label on the left and a value
        ' control on the right.
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & _
                Global.Microsoft.VisualBasic.ChrW(13) & _
                Global.Microsoft.VisualBasic.ChrW(10) & _
                "                    </td>" & _
                Global.Microsoft.VisualBasic.ChrW(13) & _
                Global.Microsoft.VisualBasic.ChrW(10) & _
                "                </tr>" & _
                Global.Microsoft.VisualBasic.ChrW(13) & _
                Global.Microsoft.VisualBasic.ChrW(10) & _
                "                <tr>" & _
                Global.Microsoft.VisualBasic.ChrW(13) & _
                Global.Microsoft.VisualBasic.ChrW(10) & _
                "                    <td class=""FieldName"">" & _
                Global.Microsoft.VisualBasic.ChrW(13) & _
                Global.Microsoft.VisualBasic.ChrW(10) & _
                "                        "))

        Dim __ctrl4 As Global.TCAdmin.SDK.Web.UI.Label

        __ctrl4 = Me.__BuildControlLabelDisplayName

        __parser.AddParsedSubObject(__ctrl4)

        ' Closes the label's name cell and opens the value cell that holds the display name
        ' drop-down.
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & _
                Global.Microsoft.VisualBasic.ChrW(13) & _
                Global.Microsoft.VisualBasic.ChrW(10) & _
                "                    </td>" & _
                Global.Microsoft.VisualBasic.ChrW(13) & _
                Global.Microsoft.VisualBasic.ChrW(10) & _
                "                    <td class=""FieldValue"">" & _
                Global.Microsoft.VisualBasic.ChrW(13) & _
                Global.Microsoft.VisualBasic.ChrW(10) & _
                "                        "))

        Dim __ctrl5 As Global.TCAdmin.SDK.Web.UI.DropDownList

        __ctrl5 = Me.__BuildControlDropDownlistDisplayName

        __parser.AddParsedSubObject(__ctrl5)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & _
                Global.Microsoft.VisualBasic.ChrW(13) & _
                Global.Microsoft.VisualBasic.ChrW(10) & _
                "                    </td>" & _
                Global.Microsoft.VisualBasic.ChrW(13) & _
                Global.Microsoft.VisualBasic.ChrW(10) & _
                "                </tr>" & _
                Global.Microsoft.VisualBasic.ChrW(13) & _
                Global.Microsoft.VisualBasic.ChrW(10) & _
                "                <tr>" & _
                Global.Microsoft.VisualBasic.ChrW(13) & _
                Global.Microsoft.VisualBasic.ChrW(10) & _
                "                    <td class=""FieldName"">" & _
                Global.Microsoft.VisualBasic.ChrW(13) & _
                Global.Microsoft.VisualBasic.ChrW(10) & _
                "                        "))

        Dim __ctrl6 As Global.TCAdmin.SDK.Web.UI.Label

        __ctrl6 = Me.__BuildControlLabelAutoCloseTickets

        __parser.AddParsedSubObject(__ctrl6)

        ' Same two-cell shape as the display name row: the label has just gone into the name cell,
        ' and the numeric box goes into this value cell.
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & _
                Global.Microsoft.VisualBasic.ChrW(13) & _
                Global.Microsoft.VisualBasic.ChrW(10) & _
                "                    </td>" & _
                Global.Microsoft.VisualBasic.ChrW(13) & _
                Global.Microsoft.VisualBasic.ChrW(10) & _
                "                    <td class=""FieldValue"">" & _
                Global.Microsoft.VisualBasic.ChrW(13) & _
                Global.Microsoft.VisualBasic.ChrW(10) & _
                "                        "))

        Dim __ctrl7 As Global.TCAdmin.SDK.Web.UI.NumericTextBox

        __ctrl7 = Me.__BuildControlNumericTextBoxAutoCloseTickets

        __parser.AddParsedSubObject(__ctrl7)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & _
                Global.Microsoft.VisualBasic.ChrW(13) & _
                Global.Microsoft.VisualBasic.ChrW(10) & _
                "                    </td>" & _
                Global.Microsoft.VisualBasic.ChrW(13) & _
                Global.Microsoft.VisualBasic.ChrW(10) & _
                "                </tr>" & _
                Global.Microsoft.VisualBasic.ChrW(13) & _
                Global.Microsoft.VisualBasic.ChrW(10) & _
                "                "))

        ' The reminder row is added as a control, not as literal text, so its Visible flag can
        ' hide the whole row while the literal rows around it always render.
        Dim __ctrl8 As Global.System.Web.UI.HtmlControls.HtmlTableRow

        __ctrl8 = Me.__BuildControlTRRecurringTaskReminder

        __parser.AddParsedSubObject(__ctrl8)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & _
                Global.Microsoft.VisualBasic.ChrW(13) & _
                Global.Microsoft.VisualBasic.ChrW(10) & _
                "                "))

        Dim __ctrl9 As Global.ASP.interface_base_usercontrols_recordinformation_ascx

        ' The record information control is placed between table rows, so whatever it renders
        ' becomes part of this table's markup.
        __ctrl9 = Me.__BuildControlRecordInformation1

        __parser.AddParsedSubObject(__ctrl9)

        ' Adds a spacer row spanning both columns and closes the table whose opening tag came from
        ' the resource-based literal at the top of this panel.
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & _
                Global.Microsoft.VisualBasic.ChrW(13) & _
                Global.Microsoft.VisualBasic.ChrW(10) & _
                "                <tr>" & _
                Global.Microsoft.VisualBasic.ChrW(13) & _
                Global.Microsoft.VisualBasic.ChrW(10) & _
                "                    <td class=""TCAdmin_VerticalSpacer"" colspan=""2"">" & _
                Global.Microsoft.VisualBasic.ChrW(13) & _
                Global.Microsoft.VisualBasic.ChrW(10) & _
                "                    </td>" & _
                Global.Microsoft.VisualBasic.ChrW(13) & _
                Global.Microsoft.VisualBasic.ChrW(10) & _
                "                </tr>" & _
                Global.Microsoft.VisualBasic.ChrW(13) & _
                Global.Microsoft.VisualBasic.ChrW(10) & _
                "            </table>" & _
                Global.Microsoft.VisualBasic.ChrW(13) & _
                Global.Microsoft.VisualBasic.ChrW(10) & _
                "            "))

        Return __ctrl
    End Function

    '''<summary>
    '''PageViewSupportSettings control.
    '''</summary>
    '''<remarks>
    '''Auto-generated control.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlPageViewSupportSettings() As Global.Telerik.Web.UI.RadPageView

        Dim __ctrl As Global.Telerik.Web.UI.RadPageView

        __ctrl = New Global.Telerik.Web.UI.RadPageView

        ' Stored in the inherited field so the base class can read or toggle this page view.
        Me.PageViewSupportSettings = __ctrl

        __ctrl.SkinID = "RadPageView"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "PageViewSupportSettings"
        ' Marks this view as the one shown first; it is the first view added to the multi-page,
        ' matching the multi-page's SelectedIndex of 0.
        __ctrl.Selected = true

        Dim __parser As Global.System.Web.UI.IParserAccessor

        __parser = CType(__ctrl,Global.System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & _
                Global.Microsoft.VisualBasic.ChrW(13) & _
                Global.Microsoft.VisualBasic.ChrW(10) & _
                "            "))

        Dim __ctrl1 As Global.TCAdmin.SDK.Web.UI.Panel

        ' The general settings panel is the only control in this view; the literals before and
        ' after it are whitespace.
        __ctrl1 = Me.__BuildControlPanelGeneralSettingsContainer

        __parser.AddParsedSubObject(__ctrl1)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & _
                Global.Microsoft.VisualBasic.ChrW(13) & _
                Global.Microsoft.VisualBasic.ChrW(10) & _
                "        "))

        Return __ctrl
    End Function

    '''<summary>
    '''CheckBoxEnableAttachments control.
    '''</summary>
    '''<remarks>
    '''Auto-generated control.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlCheckBoxEnableAttachments() As Global.TCAdmin.SDK.Web.UI.CheckBox

        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.CheckBox

        __ctrl = New Global.TCAdmin.SDK.Web.UI.CheckBox

        Me.CheckBoxEnableAttachments = __ctrl

        __ctrl.SkinID = "CheckBox"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "CheckBoxEnableAttachments"
        __ctrl.Text = "Enable attachments"
        ' Default tooltip only; whether attachments are on comes from the Checked state, which
        ' these lines do not set.
        __ctrl.ToolTip = "Enable or disable attachments."

        Return __ctrl
    End Function

    '''<summary>
    '''LabelAllowedExtensions control.
    '''</summary>
    '''<remarks>
    '''Auto-generated control.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLabelAllowedExtensions() As Global.TCAdmin.SDK.Web.UI.Label

        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Label

        __ctrl = New Global.TCAdmin.SDK.Web.UI.Label

        Me.LabelAllowedExtensions = __ctrl

        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelAllowedExtensions"
        __ctrl.Text = "Allowed Extensions:"
        __ctrl.EnableViewState = false

        Return __ctrl
    End Function

    '''<summary>
    '''TextBoxAllowedExtensions control.
    '''</summary>
    '''<remarks>
    '''Auto-generated control.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlTextBoxAllowedExtensions() As Global.TCAdmin.SDK.Web.UI.TextBox

        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.TextBox

        __ctrl = New Global.TCAdmin.SDK.Web.UI.TextBox

        Me.TextBoxAllowedExtensions = __ctrl

        __ctrl.SkinID = "TextBox"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "TextBoxAllowedExtensions"
        ' Default list of six wildcard patterns separated by semicolons, as the tooltip describes;
        ' any value entered must keep that separator.
        __ctrl.Text = "*.txt;*.cfg;*.log;*.jpg;*.png;*.bmp"
        __ctrl.ToolTip = "The allowed extensions separated by ';'"

        Return __ctrl
    End Function

    '''<summary>
    '''LabelMaxUploadSize control.
    '''</summary>
    '''<remarks>
    '''Auto-generated control.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLabelMaxUploadSize() As Global.TCAdmin.SDK.Web.UI.Label

        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Label

        __ctrl = New Global.TCAdmin.SDK.Web.UI.Label

        Me.LabelMaxUploadSize = __ctrl

        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelMaxUploadSize"
        __ctrl.EnableViewState = false
        ' Text is set after EnableViewState here, the reverse of the other labels; since both are
        ' plain property sets during build, the order has no effect.
        __ctrl.Text = "Max Upload Size:"

        Return __ctrl
    End Function

    '''<summary>
    '''Auto-generated method.
    '''</summary>
    '''<remarks>
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control6(ByVal __ctrl As Global.Telerik.Web.UI.NumberFormatSettings)

        ' The only setting applied to the number format; it is called from the upload size builder
        ' on that box's NumberFormat object.
        __ctrl.AllowRounding = true

    End Sub

    '''<summary>
    '''NumericTextBoxMaxUploadSize control.
    '''</summary>
    '''<remarks>
    '''Auto-generated control.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlNumericTextBoxMaxUploadSize() As Global.TCAdmin.SDK.Web.UI.NumericTextBox

        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.NumericTextBox

        __ctrl = New Global.TCAdmin.SDK.Web.UI.NumericTextBox

        Me.NumericTextBoxMaxUploadSize = __ctrl

        __ctrl.SkinID = "NumericTextBoxUInt"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "NumericTextBoxMaxUploadSize"
        ' 5120 is given as a Double literal and wrapped in Nullable(Of Double) because Value is
        ' nullable. Read as KB per the tooltip, 5120 / 1024 = 5, which gives the 5 MB default.
        __ctrl.Value = CType(5120R,Nullable(Of Double))
        ' A minimum of 0 keeps negative sizes out while still allowing 0, which the tooltip
        ' documents as no limit.
        __ctrl.MinValue = 0R
        __ctrl.ToolTip = "The maximum file size in <b>KB</b> that can be uploaded. Set to 0 to have no lim" & _
            "it. Default is 5MB."
        ' The number format is adjusted after Value and MinValue are set, so the defaults above
        ' are already in place when rounding is enabled.
        Me.__BuildControl__control6(__ctrl.NumberFormat)

        Return __ctrl
    End Function

    '''<summary>
    '''PanelGlobalSettingsContainer control.
    '''</summary>
    '''<remarks>
    '''Auto-generated control.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlPanelGlobalSettingsContainer() As Global.TCAdmin.SDK.Web.UI.Panel

        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Panel

        __ctrl = New Global.TCAdmin.SDK.Web.UI.Panel

        Me.PanelGlobalSettingsContainer = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "PanelGlobalSettingsContainer"

        Dim __parser As Global.System.Web.UI.IParserAccessor

        __parser = CType(__ctrl,Global.System.Web.UI.IParserAccessor)

        ' As in the general panel, the opening table markup is read from the shared string
        ' resource rather than written here; only the closing and row markup that follow are
        ' inline.
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(1507, 383, true))

        Dim __ctrl1 As Global.TCAdmin.SDK.Web.UI.CheckBox

        __ctrl1 = Me.__BuildControlCheckBoxEnableAttachments

        __parser.AddParsedSubObject(__ctrl1)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & _
                Global.Microsoft.VisualBasic.ChrW(13) & _
                Global.Microsoft.VisualBasic.ChrW(10) & _
                "                    </td>" & _
                Global.Microsoft.VisualBasic.ChrW(13) & _
                Global.Microsoft.VisualBasic.ChrW(10) & _
                "                </tr>" & _
                Global.Microsoft.VisualBasic.ChrW(13) & _
                Global.Microsoft.VisualBasic.ChrW(10) & _
                "                <tr>" & _
                Global.Microsoft.VisualBasic.ChrW(13) & _
                Global.Microsoft.VisualBasic.ChrW(10) & _
                "                    <td class=""FieldName"">" & _
                Global.Microsoft.VisualBasic.ChrW(13) & _
                Global.Microsoft.VisualBasic.ChrW(10) & _
                "                        "))

        Dim __ctrl2 As Global.TCAdmin.SDK.Web.UI.Label

        ' The allowed-extensions label and text box share one row: label in the name cell, text
        ' box in the value cell opened by the next literal.
        __ctrl2 = Me.__BuildControlLabelAllowedExtensions

        __parser.AddParsedSubObject(__ctrl2)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & _
                Global.Microsoft.VisualBasic.ChrW(13) & _
                Global.Microsoft.VisualBasic.ChrW(10) & _
                "                    </td>" & _
                Global.Microsoft.VisualBasic.ChrW(13) & _
                Global.Microsoft.VisualBasic.ChrW(10) & _
                "                    <td class=""FieldValue"">" & _
                Global.Microsoft.VisualBasic.ChrW(13) & _
                Global.Microsoft.VisualBasic.ChrW(10) & _
                "                        "))

        Dim __ctrl3 As Global.TCAdmin.SDK.Web.UI.TextBox

        __ctrl3 = Me.__BuildControlTextBoxAllowedExtensions

        __parser.AddParsedSubObject(__ctrl3)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & _
                Global.Microsoft.VisualBasic.ChrW(13) & _
                Global.Microsoft.VisualBasic.ChrW(10) & _
                "                    </td>" & _
                Global.Microsoft.VisualBasic.ChrW(13) & _
                Global.Microsoft.VisualBasic.ChrW(10) & _
                "                </tr>" & _
                Global.Microsoft.VisualBasic.ChrW(13) & _
                Global.Microsoft.VisualBasic.ChrW(10) & _
                "                <tr>" & _
                Global.Microsoft.VisualBasic.ChrW(13) & _
                Global.Microsoft.VisualBasic.ChrW(10) & _
                "                    <td class=""FieldName"">" & _
                Global.Microsoft.VisualBasic.ChrW(13) & _
                Global.Microsoft.VisualBasic.ChrW(10) & _
                "                        "))

        Dim __ctrl4 As Global.TCAdmin.SDK.Web.UI.Label

        __ctrl4 = Me.__BuildControlLabelMaxUploadSize

        __parser.AddParsedSubObject(__ctrl4)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & _
                Global.Microsoft.VisualBasic.ChrW(13) & _
                Global.Microsoft.VisualBasic.ChrW(10) & _
                "                    </td>" & _
                Global.Microsoft.VisualBasic.ChrW(13) & _
                Global.Microsoft.VisualBasic.ChrW(10) & _
                "                    <td class=""FieldValue"">" & _
                Global.Microsoft.VisualBasic.ChrW(13) & _
                Global.Microsoft.VisualBasic.ChrW(10) & _
                "                        "))

        Dim __ctrl5 As Global.TCAdmin.SDK.Web.UI.NumericTextBox

        __ctrl5 = Me.__BuildControlNumericTextBoxMaxUploadSize

        __parser.AddParsedSubObject(__ctrl5)

        ' Closes the upload size row, adds the full-width spacer row and closes this panel's
        ' table, mirroring the end of the general settings panel.
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & _
                Global.Microsoft.VisualBasic.ChrW(13) & _
                Global.Microsoft.VisualBasic.ChrW(10) & _
                "                    </td>" & _
                Global.Microsoft.VisualBasic.ChrW(13) & _
                Global.Microsoft.VisualBasic.ChrW(10) & _
                "                </tr>" & _
                Global.Microsoft.VisualBasic.ChrW(13) & _
                Global.Microsoft.VisualBasic.ChrW(10) & _
                "                <tr>" & _
                Global.Microsoft.VisualBasic.ChrW(13) & _
                Global.Microsoft.VisualBasic.ChrW(10) & _
                "                    <td class=""TCAdmin_VerticalSpacer"" colspan=""2"">" & _
                Global.Microsoft.VisualBasic.ChrW(13) & _
                Global.Microsoft.VisualBasic.ChrW(10) & _
                "                    </td>" & _
                Global.Microsoft.VisualBasic.ChrW(13) & _
                Global.Microsoft.VisualBasic.ChrW(10) & _
                "                </tr>" & _
                Global.Microsoft.VisualBasic.ChrW(13) & _
                Global.Microsoft.VisualBasic.ChrW(10) & _
                "            </table>" & _
                Global.Microsoft.VisualBasic.ChrW(13) & _
                Global.Microsoft.VisualBasic.ChrW(10) & _
                "            "))

        Return __ctrl
    End Function

    '''<summary>
    '''PageViewGobalSettings control.
    '''</summary>
    '''<remarks>
    '''Auto-generated control.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlPageViewGobalSettings() As Global.Telerik.Web.UI.RadPageView

        Dim __ctrl As Global.Telerik.Web.UI.RadPageView

        __ctrl = New Global.Telerik.Web.UI.RadPageView

        Me.PageViewGobalSettings = __ctrl

        __ctrl.SkinID = "RadPageView"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        ' This ID is the target of the global settings tab's PageViewID; both strings must stay
        ' identical.
        __ctrl.ID = "PageViewGobalSettings"

        Dim __parser As Global.System.Web.UI.IParserAccessor

        __parser = CType(__ctrl,Global.System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & _
                Global.Microsoft.VisualBasic.ChrW(13) & _
                Global.Microsoft.VisualBasic.ChrW(10) & _
                "            "))

        Dim __ctrl1 As Global.TCAdmin.SDK.Web.UI.Panel

        __ctrl1 = Me.__BuildControlPanelGlobalSettingsContainer

        __parser.AddParsedSubObject(__ctrl1)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & _
                Global.Microsoft.VisualBasic.ChrW(13) & _
                Global.Microsoft.VisualBasic.ChrW(10) & _
                "        "))

        Return __ctrl
    End Function

    '''<summary>
    '''GridSupportCategories control.
    '''</summary>
    '''<remarks>
    '''Auto-generated control.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGridSupportCategories() As Global.ASP.interface_base_usercontrols_grid_grid_ascx

        Dim __ctrl As Global.ASP.interface_base_usercontrols_grid_grid_ascx

        __ctrl = New Global.ASP.interface_base_usercontrols_grid_grid_ascx

        Me.GridSupportCategories = __ctrl

        __ctrl.InitializeAsUserControl(Me.Page)
        __ctrl.ID = "GridSupportCategories"
        ' The grid's data source is named by a type string, so a rename of that class is not
        ' caught at compile time.
        __ctrl.DataSourceClass = "TCAdmin.Support.SDK.Objects.SupportCategory"
        ' Export, filtering, grid settings, refresh, caching and grouping are all switched off,
        ' and row clicks do not post back; CanAddNew is the only feature turned on for this grid.
        __ctrl.EnableExport = false
        __ctrl.EnableFiltering = false
        __ctrl.EnableGridSettings = false
        __ctrl.PostBackOnRowClick = false
        ' Allows new categories to be added from the grid, the one editing action this grid
        ' enables.
        __ctrl.CanAddNew = true
        __ctrl.EnableRefresh = false
        __ctrl.EnableCache = false
        __ctrl.EnableGrouping = false

        Return __ctrl
    End Function

    '''<summary>
    '''PanelSupportCategoriesContainer control.
    '''</summary>
    '''<remarks>
    '''Auto-generated control.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlPanelSupportCategoriesContainer() As Global.TCAdmin.SDK.Web.UI.Panel

        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Panel

        __ctrl = New Global.TCAdmin.SDK.Web.UI.Panel

        Me.PanelSupportCategoriesContainer = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "PanelSupportCategoriesContainer"

        Dim __parser As Global.System.Web.UI.IParserAccessor

        __parser = CType(__ctrl,Global.System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & _
                Global.Microsoft.VisualBasic.ChrW(13) & _
                Global.Microsoft.VisualBasic.ChrW(10) & _
                "            "))

        Dim __ctrl1 As Global.ASP.interface_base_usercontrols_grid_grid_ascx

        ' The grid is the only control inside the categories panel; the surrounding literals are
        ' whitespace.
        __ctrl1 = Me.__BuildControlGridSupportCategories

        __parser.AddParsedSubObject(__ctrl1)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & _
                Global.Microsoft.VisualBasic.ChrW(13) & _
                Global.Microsoft.VisualBasic.ChrW(10) & _
                "            "))

        Return __ctrl
    End Function

    '''<summary>
    '''PageViewSupportCategories control.
    '''</summary>
    '''<remarks>
    '''Auto-generated control.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlPageViewSupportCategories() As Global.Telerik.Web.UI.RadPageView

        Dim __ctrl As Global.Telerik.Web.UI.RadPageView

        __ctrl = New Global.Telerik.Web.UI.RadPageView

        Me.PageViewSupportCategories = __ctrl

        __ctrl.SkinID = "RadPageView"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        ' The ID matches the support departments tab's PageViewID, which is how that tab shows
        ' this view.
        __ctrl.ID = "PageViewSupportCategories"

        Dim __parser As Global.System.Web.UI.IParserAccessor

        __parser = CType(__ctrl,Global.System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & _
                Global.Microsoft.VisualBasic.ChrW(13) & _
                Global.Microsoft.VisualBasic.ChrW(10) & _
                "            "))

        Dim __ctrl1 As Global.TCAdmin.SDK.Web.UI.Panel

        __ctrl1 = Me.__BuildControlPanelSupportCategoriesContainer

        __parser.AddParsedSubObject(__ctrl1)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & _
                Global.Microsoft.VisualBasic.ChrW(13) & _
                Global.Microsoft.VisualBasic.ChrW(10) & _
                "        "))

        Return __ctrl
    End Function

    '''<summary>
    '''RadMultiPageSupportSettings control.
    '''</summary>
    '''<remarks>
    '''Auto-generated control.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlRadMultiPageSupportSettings() As Global.Telerik.Web.UI.RadMultiPage

        Dim __ctrl As Global.Telerik.Web.UI.RadMultiPage

        __ctrl = New Global.Telerik.Web.UI.RadMultiPage

        Me.RadMultiPageSupportSettings = __ctrl

        __ctrl.SkinID = "RadMultiPage"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "RadMultiPageSupportSettings"
        ' SelectedIndex 0 shows the first added view, general settings, in step with the tab
        ' strip's SelectedIndex of 0.
        __ctrl.SelectedIndex = 0

        Dim __parser As Global.System.Web.UI.IParserAccessor

        __parser = CType(__ctrl,Global.System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & _
                Global.Microsoft.VisualBasic.ChrW(13) & _
                Global.Microsoft.VisualBasic.ChrW(10) & _
                "        "))

        Dim __ctrl1 As Global.Telerik.Web.UI.RadPageView

        ' Page views must be added in the same order as the tabs (general, global, categories) so
        ' each index in the strip points to the matching view.
        __ctrl1 = Me.__BuildControlPageViewSupportSettings

        __parser.AddParsedSubObject(__ctrl1)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & _
                Global.Microsoft.VisualBasic.ChrW(13) & _
                Global.Microsoft.VisualBasic.ChrW(10) & _
                "        "))

        Dim __ctrl2 As Global.Telerik.Web.UI.RadPageView

        __ctrl2 = Me.__BuildControlPageViewGobalSettings

        __parser.AddParsedSubObject(__ctrl2)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & _
                Global.Microsoft.VisualBasic.ChrW(13) & _
                Global.Microsoft.VisualBasic.ChrW(10) & _
                "        "))

        Dim __ctrl3 As Global.Telerik.Web.UI.RadPageView

        __ctrl3 = Me.__BuildControlPageViewSupportCategories

        __parser.AddParsedSubObject(__ctrl3)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & _
                Global.Microsoft.VisualBasic.ChrW(13) & _
                Global.Microsoft.VisualBasic.ChrW(10) & _
                "    "))

        Return __ctrl
    End Function

    '''<summary>
    '''PanelContainer control.
    '''</summary>
    '''<remarks>
    '''Auto-generated control.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlPanelContainer() As Global.TCAdmin.SDK.Web.UI.Panel

        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Panel

        __ctrl = New Global.TCAdmin.SDK.Web.UI.Panel

        Me.PanelContainer = __ctrl

        __ctrl.SkinID = "Panel"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "PanelContainer"
        ' IsHeaderContainer is set to True on the outer panel; the setting is read by the panel
        ' class, not by this file.
        __ctrl.IsHeaderContainer = true

        Dim __parser As Global.System.Web.UI.IParserAccessor

        __parser = CType(__ctrl,Global.System.Web.UI.IParserAccessor)

        ' The first div groups the tab strip and toolbar; it is opened here and closed by the
        ' literal after the toolbar.
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & _
                Global.Microsoft.VisualBasic.ChrW(13) & _
                Global.Microsoft.VisualBasic.ChrW(10) & _
                "<div>" & _
                Global.Microsoft.VisualBasic.ChrW(13) & _
                Global.Microsoft.VisualBasic.ChrW(10) & _
                "    "))

        Dim __ctrl1 As Global.Telerik.Web.UI.RadTabStrip

        __ctrl1 = Me.__BuildControlRadTabStripSupportSettings

        ' The tab strip is added before the multi-page so it renders above the views it switches.
        __parser.AddParsedSubObject(__ctrl1)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & _
                Global.Microsoft.VisualBasic.ChrW(13) & _
                Global.Microsoft.VisualBasic.ChrW(10) & _
                "    "))

        Dim __ctrl2 As Global.ASP.interface_base_usercontrols_tabtoolbar_ascx

        ' The toolbar is built here, which also assigns TabToolBar1; the script block render code
        ' later reads TabToolBar1.ToolBar.ClientID and relies on that assignment.
        __ctrl2 = Me.__BuildControlTabToolBar1

        __parser.AddParsedSubObject(__ctrl2)

        ' Closes the header div and opens a block div that holds the multi-page; the closing div
        ' follows the multi-page below.
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & _
                Global.Microsoft.VisualBasic.ChrW(13) & _
                Global.Microsoft.VisualBasic.ChrW(10) & _
                "</div>" & _
                Global.Microsoft.VisualBasic.ChrW(13) & _
                Global.Microsoft.VisualBasic.ChrW(10) & _
                "<div style=""display:block;"">" & _
                Global.Microsoft.VisualBasic.ChrW(13) & _
                Global.Microsoft.VisualBasic.ChrW(10) & _
                ""))

        Dim __ctrl3 As Global.Telerik.Web.UI.RadMultiPage

        __ctrl3 = Me.__BuildControlRadMultiPageSupportSettings

        __parser.AddParsedSubObject(__ctrl3)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & _
                Global.Microsoft.VisualBasic.ChrW(13) & _
                Global.Microsoft.VisualBasic.ChrW(10) & _
                "</div>" & _
                Global.Microsoft.VisualBasic.ChrW(13) & _
                Global.Microsoft.VisualBasic.ChrW(10) & _
                ""))

        Return __ctrl
    End Function

    '''<summary>
    '''RadScriptBlock1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated control.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlRadScriptBlock1() As Global.Telerik.Web.UI.RadScriptBlock

        Dim __ctrl As Global.Telerik.Web.UI.RadScriptBlock

        __ctrl = New Global.Telerik.Web.UI.RadScriptBlock

        Me.RadScriptBlock1 = __ctrl

        __ctrl.ID = "RadScriptBlock1"
        ' No children are added; the block's whole output comes from the render delegate, so its
        ' content is produced at render time rather than at build time.
        __ctrl.SetRenderMethodDelegate(AddressOf __RenderRadScriptBlock1)

        Return __ctrl
    End Function

    ''' <summary>
    ''' Writes the client script for the script block in pieces, mixing literal text, client IDs
    ''' known only at render time and a slice of the shared string resource.
    ''' </summary>
    Private Sub __RenderRadScriptBlock1(ByVal __w As Global.System.Web.UI.HtmlTextWriter, ByVal parameterContainer As Global.System.Web.UI.Control)

        __w.Write("" & _
                Global.Microsoft.VisualBasic.ChrW(13) & _
                Global.Microsoft.VisualBasic.ChrW(10) & _
                "<script type=""text/javascript"">" & _
                Global.Microsoft.VisualBasic.ChrW(13) & _
                Global.Microsoft.VisualBasic.ChrW(10) & _
                "function ")

        ' The function name starts with this control's ClientID, so two copies of the control on
        ' one page get separate functions. For example, a ClientID of ctl00_Settings yields a
        ' function named ctl00_SettingsNewButtonVisible.
        __w.Write(Me.ClientID)

        ' Continues the function with a visible parameter and starts a $find call, the ASP.NET
        ' AJAX client lookup by ID, whose opening quote is closed by the resource text written
        ' below.
        __w.Write("NewButtonVisible(visible){" & _
                Global.Microsoft.VisualBasic.ChrW(13) & _
                Global.Microsoft.VisualBasic.ChrW(10) & _
                "    var tb = $find(""")

        ' Uses the toolbar's inner ClientID, read at render time after naming containers have set
        ' the final ID; TabToolBar1 must already be assigned, which __BuildControlTabToolBar1 does
        ' during the tree build.
        __w.Write(Me.TabToolBar1.ToolBar.ClientID)

        ' The rest of the script body, including the closing quote of the $find argument, comes
        ' from the shared string resource, so the script can only be completed after
        ' SetStringResourcePointer has run.
        Me.WriteUTF8ResourceString(__w, 1890, 282, true)

    End Sub

    '''<summary>
    '''Auto-generated method.
    '''</summary>
    '''<remarks>
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControlTree(ByVal __ctrl As Global.ASP.interface_support_usercontrols_supportsettings_ascx)

        Dim __ctrl1 As Global.TCAdmin.SDK.Web.UI.Panel

        ' The outer panel is fully built, with all tabs, views and settings nested inside it,
        ' before it is added to this control.
        __ctrl1 = Me.__BuildControlPanelContainer

        Dim __parser As Global.System.Web.UI.IParserAccessor

        ' Children are added to this control itself through IParserAccessor, the same path the
        ' page parser uses, so they become its direct children in render order.
        __parser = CType(__ctrl,Global.System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(__ctrl1)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & _
                Global.Microsoft.VisualBasic.ChrW(13) & _
                Global.Microsoft.VisualBasic.ChrW(10)))

        ' The script block is added last, after the container, so its script renders after the
        ' toolbar markup it refers to.
        Dim __ctrl2 As Global.Telerik.Web.UI.RadScriptBlock

        __ctrl2 = Me.__BuildControlRadScriptBlock1

        __parser.AddParsedSubObject(__ctrl2)

    End Sub

    '''<summary>
    '''Auto-generated method.
    '''</summary>
    '''<remarks>
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Sub FrameworkInitialize()
        ' The base initialization runs first so the inherited setup is in place before resources
        ' are wired and children are added.
        MyBase.FrameworkInitialize

        ' Must come before __BuildControlTree, since the panel builders call
        ' CreateResourceBasedLiteralControl and the script render code calls
        ' WriteUTF8ResourceString, both of which read through this pointer; 0 is the offset passed
        ' with it.
        Me.SetStringResourcePointer(Global.ASP.interface_support_usercontrols_supportsettings_ascx.__stringResource, 0)
        ' Builds the whole child tree once per instance, passing this control as the root that
        ' receives the outer panel and the script block.
        Me.__BuildControlTree(Me)

    End Sub

End Class
End Namespace
