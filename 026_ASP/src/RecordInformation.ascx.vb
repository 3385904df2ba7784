' Builds a user control that shows a record's notes and its created/modified audit fields as five
' table rows, and renders those rows into its host page. FrameworkInitialize hands over the shared
' string resource and then runs __BuildControlTree. The tree builder calls one builder per row,
' and each row builder calls helpers for its caption cell and value cell. Each builder also stores
' the control it creates into a named member, so later code can reach the labels, panels, text box
' and rows by name. __Render__control1 then writes the five rows by position, so the order in
' which the tree adds them is part of the contract.
Imports TCAdmin.SDK
Imports TCAdmin.SDK.Objects
Imports TCAdmin.Interfaces
Imports System.Web.Profile
Imports System.Web.HttpContext
Imports System.Web.HttpApplication


Namespace ASP

''' <summary>
''' User control for the RecordInformation.ascx markup. Behaviour beyond building and rendering the
''' rows comes from Web.Base.RecordInformation, whose members (such as LabelNotes and TRCreatedOn)
''' receive the controls created here.
''' </summary>
<System.Runtime.CompilerServices.CompilerGlobalScope()>
Public Class interface_base_usercontrols_recordinformation_ascx
Inherits Web.Base.RecordInformation

    ''' <summary>
    ''' Set after the first instance reads the string resource, so later instances reuse
    ''' __stringResource instead of reading it again.
    ''' </summary>
    Private Shared __initialized As Boolean
    ''' <summary>
    ''' String resource shared by every instance of this control; FrameworkInitialize passes it to
    ''' the base through SetStringResourcePointer.
    ''' </summary>
    Private Shared __stringResource As Object

    ''' <summary>
    ''' Sets the app-relative path of the markup the control was built from. On the first
    ''' construction only, it reads the string resource into the shared field and sets the flag.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Public Sub New()
        Me.AppRelativeVirtualPath = "~/Interface/Base/UserControls/RecordInformation.ascx"
        If Not __initialized Then
            __stringResource = Me.ReadStringResource()
            __initialized = True
        End If
    End Sub

    ''' <summary>
    ''' Current request's profile, cast to DefaultProfile; the cast throws InvalidCastException if
    ''' the configured profile is of another type.
    ''' </summary>
    Protected ReadOnly Property Profile() As DefaultProfile
        Get 
            Return CType(Me.Context.Profile, DefaultProfile)
        End Get
    End Property    
    ''' <summary>
    ''' Returning False turns off automatic wiring of handlers such as Page_Load by method name, so
    ''' any event handler must be attached explicitly.
    ''' </summary>
    Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
        Get
            Return False
        End Get
    End Property
    ''' <summary>
    ''' Current HttpApplication, cast to global_asax so its members can be used without a cast; it
    ''' throws if the application object is of another type.
    ''' </summary>
    Protected ReadOnly Property ApplicationInstance() As global_asax
        Get
            Return CType(Me.Context.ApplicationInstance, global_asax)
        End Get
    End Property

    ''' <summary>
    ''' Caption label for the notes row. It gets fixed text and view state is off, because it is
    ''' rebuilt with the same text on every request.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelNotes() As TCAdmin.SDK.Web.UI.Label
        Dim label As New TCAdmin.SDK.Web.UI.Label()
        ' Stores the label in the LabelNotes member before it is configured, so the member and the
        ' tree hold the same instance.
        LabelNotes = label
        label.SkinID = "Label"
        ' The skin is applied before Text is set, so the explicit "Notes:" text wins over any text
        ' the "Label" skin supplies.
        label.ApplyStyleSheetSkin(Me.Page)
        label.ID = "LabelNotes"
        label.Text = "Notes:"
        label.EnableViewState = False
        Return label
    End Function

    ''' <summary>
    ''' Caption cell of the notes row. It uses the extra "Top" class, unlike the other caption
    ''' cells, and holds a whitespace literal followed by LabelNotes.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control3() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim cell As New System.Web.UI.HtmlControls.HtmlTableCell("td")
        CType(cell, System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldName Top")
        Dim label As TCAdmin.SDK.Web.UI.Label
        Dim parser As System.Web.UI.IParserAccessor = cell
        ' Whitespace literal that mirrors the markup indentation; it becomes the cell's first
        ' child, so the label is child 1, not child 0.
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "            "))
        label = __BuildControlLabelNotes()
        parser.AddParsedSubObject(label)
        Return cell
    End Function

    ''' <summary>
    ''' Multi-line notes text box styled by the "TextArea" skin. It keeps view state, so text
    ''' entered by the user survives a postback.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTextBoxNotes() As TCAdmin.SDK.Web.UI.TextBox
        Dim textBox As New TCAdmin.SDK.Web.UI.TextBox()
        TextBoxNotes = textBox
        textBox.SkinID = "TextArea"
        textBox.ApplyStyleSheetSkin(Me.Page)
        textBox.ID = "TextBoxNotes"
        textBox.TextMode = System.Web.UI.WebControls.TextBoxMode.MultiLine
        Return textBox
    End Function

    ''' <summary>
    ''' Value cell of the notes row. It is stored in TDNotes and has its own ID so it can be found
    ''' or changed separately from its text box.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTDNotes() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim cell As New System.Web.UI.HtmlControls.HtmlTableCell("td")
        TDNotes = cell
        CType(cell, System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldValue")
        cell.ID = "TDNotes"
        Dim textBox As TCAdmin.SDK.Web.UI.TextBox
        Dim parser As System.Web.UI.IParserAccessor = cell
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "            "))
        textBox = __BuildControlTextBoxNotes()
        parser.AddParsedSubObject(textBox)
        Return cell
    End Function

    ''' <summary>
    ''' Fills the notes row with its two cells in display order: caption cell first, value cell
    ''' second.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control2(ByVal cells As System.Web.UI.HtmlControls.HtmlTableCellCollection)
        Dim nameCell As System.Web.UI.HtmlControls.HtmlTableCell = __BuildControl__control3()
        cells.Add(nameCell)
        Dim valueCell As System.Web.UI.HtmlControls.HtmlTableCell = __BuildControlTDNotes()
        cells.Add(valueCell)
    End Sub

    ''' <summary>
    ''' Notes row. Unlike the four audit rows it is left visible, so it renders by default.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTRNotes() As System.Web.UI.HtmlControls.HtmlTableRow
        Dim row As New System.Web.UI.HtmlControls.HtmlTableRow()
        TRNotes = row
        row.ID = "TRNotes"
        __BuildControl__control2(row.Cells)
        Return row
    End Function

    ''' <summary>
    ''' Caption label for the created-on row, built the same way as LabelNotes: fixed text, skin
    ''' applied first, view state off.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelCreatedOn() As TCAdmin.SDK.Web.UI.Label
        Dim label As New TCAdmin.SDK.Web.UI.Label()
        LabelCreatedOn = label
        label.SkinID = "Label"
        label.ApplyStyleSheetSkin(Me.Page)
        label.ID = "LabelCreatedOn"
        label.Text = "Created On:"
        label.EnableViewState = False
        Return label
    End Function

    ''' <summary>
    ''' Caption cell of the created-on row, with class "FieldName" only.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control5() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim cell As New System.Web.UI.HtmlControls.HtmlTableCell("td")
        CType(cell, System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldName")
        Dim label As TCAdmin.SDK.Web.UI.Label
        Dim parser As System.Web.UI.IParserAccessor = cell
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "            "))
        label = __BuildControlLabelCreatedOn()
        parser.AddParsedSubObject(label)
        Return cell
    End Function

    ''' <summary>
    ''' Display label for the creation date. It has no text here and keeps view state, so any text
    ''' assigned to it on one request is restored on postback.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelCreatedOnDisplay() As TCAdmin.SDK.Web.UI.Label
        Dim label As New TCAdmin.SDK.Web.UI.Label()
        LabelCreatedOnDisplay = label
        label.SkinID = "Label"
        label.ApplyStyleSheetSkin(Me.Page)
        label.ID = "LabelCreatedOnDisplay"
        Return label
    End Function

    ''' <summary>
    ''' Panel around LabelCreatedOnDisplay. No SkinID is set, so ApplyStyleSheetSkin applies only
    ''' the theme's default skin for the panel type.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPanelCreateDate() As TCAdmin.SDK.Web.UI.Panel
        Dim panel As New TCAdmin.SDK.Web.UI.Panel()
        PanelCreateDate = panel
        panel.ApplyStyleSheetSkin(Me.Page)
        panel.ID = "PanelCreateDate"
        Dim label As TCAdmin.SDK.Web.UI.Label
        Dim parser As System.Web.UI.IParserAccessor = panel
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "            "))
        label = __BuildControlLabelCreatedOnDisplay()
        parser.AddParsedSubObject(label)
        Return panel
    End Function

    ''' <summary>
    ''' Value cell of the created-on row, holding PanelCreateDate between two whitespace literals.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control6() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim cell As New System.Web.UI.HtmlControls.HtmlTableCell("td")
        CType(cell, System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldValue")
        Dim panel As TCAdmin.SDK.Web.UI.Panel
        Dim parser As System.Web.UI.IParserAccessor = cell
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "            "))
        panel = __BuildControlPanelCreateDate()
        parser.AddParsedSubObject(panel)
        ' Trailing whitespace that matches the markup's closing indentation. The other value cells
        ' also end this way, but the caption cells do not.
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        "))
        Return cell
    End Function

    ''' <summary>
    ''' Adds the created-on caption and value cells to the row in that order.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control4(ByVal cells As System.Web.UI.HtmlControls.HtmlTableCellCollection)
        Dim nameCell As System.Web.UI.HtmlControls.HtmlTableCell = __BuildControl__control5()
        cells.Add(nameCell)
        Dim valueCell As System.Web.UI.HtmlControls.HtmlTableCell = __BuildControl__control6()
        cells.Add(valueCell)
    End Sub

    ''' <summary>
    ''' Created-on row, stored in TRCreatedOn.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTRCreatedOn() As System.Web.UI.HtmlControls.HtmlTableRow
        Dim row As New System.Web.UI.HtmlControls.HtmlTableRow()
        TRCreatedOn = row
        ' Hidden when it is built, so nothing from this row is sent to the browser until other
        ' code sets TRCreatedOn.Visible to True.
        row.Visible = False
        row.ID = "TRCreatedOn"
        __BuildControl__control4(row.Cells)
        Return row
    End Function

    ''' <summary>
    ''' Caption label for the created-by row, with fixed text and view state off.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelCreatedBy() As TCAdmin.SDK.Web.UI.Label
        Dim label As New TCAdmin.SDK.Web.UI.Label()
        LabelCreatedBy = label
        label.SkinID = "Label"
        label.ApplyStyleSheetSkin(Me.Page)
        label.ID = "LabelCreatedBy"
        label.Text = "Created By:"
        label.EnableViewState = False
        Return label
    End Function

    ''' <summary>
    ''' Caption cell of the created-by row.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control8() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim cell As New System.Web.UI.HtmlControls.HtmlTableCell("td")
        CType(cell, System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldName")
        Dim label As TCAdmin.SDK.Web.UI.Label
        Dim parser As System.Web.UI.IParserAccessor = cell
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "            "))
        label = __BuildControlLabelCreatedBy()
        parser.AddParsedSubObject(label)
        Return cell
    End Function

    ''' <summary>
    ''' Display label for the creator. It has no initial text and keeps view state for values set
    ''' later.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelCreatedByDisplay() As TCAdmin.SDK.Web.UI.Label
        Dim label As New TCAdmin.SDK.Web.UI.Label()
        LabelCreatedByDisplay = label
        label.SkinID = "Label"
        label.ApplyStyleSheetSkin(Me.Page)
        label.ID = "LabelCreatedByDisplay"
        Return label
    End Function

    ''' <summary>
    ''' Panel around LabelCreatedByDisplay, stored in PanelCreatedBy so its contents or visibility
    ''' can be changed separately from the row.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPanelCreatedBy() As TCAdmin.SDK.Web.UI.Panel
        Dim panel As New TCAdmin.SDK.Web.UI.Panel()
        PanelCreatedBy = panel
        panel.ApplyStyleSheetSkin(Me.Page)
        panel.ID = "PanelCreatedBy"
        Dim label As TCAdmin.SDK.Web.UI.Label
        Dim parser As System.Web.UI.IParserAccessor = panel
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "            "))
        label = __BuildControlLabelCreatedByDisplay()
        parser.AddParsedSubObject(label)
        Return panel
    End Function

    ''' <summary>
    ''' Value cell of the created-by row, with the panel between leading and trailing whitespace
    ''' literals.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control9() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim cell As New System.Web.UI.HtmlControls.HtmlTableCell("td")
        CType(cell, System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldValue")
        Dim panel As TCAdmin.SDK.Web.UI.Panel
        Dim parser As System.Web.UI.IParserAccessor = cell
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "            "))
        panel = __BuildControlPanelCreatedBy()
        parser.AddParsedSubObject(panel)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        "))
        Return cell
    End Function

    ''' <summary>
    ''' Adds the created-by caption and value cells to the row in that order.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control7(ByVal cells As System.Web.UI.HtmlControls.HtmlTableCellCollection)
        Dim nameCell As System.Web.UI.HtmlControls.HtmlTableCell = __BuildControl__control8()
        cells.Add(nameCell)
        Dim valueCell As System.Web.UI.HtmlControls.HtmlTableCell = __BuildControl__control9()
        cells.Add(valueCell)
    End Sub

    ''' <summary>
    ''' Created-by row, stored in TRCreatedBy.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTRCreatedBy() As System.Web.UI.HtmlControls.HtmlTableRow
        Dim row As New System.Web.UI.HtmlControls.HtmlTableRow()
        TRCreatedBy = row
        ' Hidden at build time, like the other audit rows; only the notes row starts out visible.
        row.Visible = False
        row.ID = "TRCreatedBy"
        __BuildControl__control7(row.Cells)
        Return row
    End Function

    ''' <summary>
    ''' Caption label for the modified-on row, with fixed text and view state off.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelModifiedOn() As TCAdmin.SDK.Web.UI.Label
        Dim label As New TCAdmin.SDK.Web.UI.Label()
        LabelModifiedOn = label
        label.SkinID = "Label"
        label.ApplyStyleSheetSkin(Me.Page)
        label.ID = "LabelModifiedOn"
        label.Text = "Modified On:"
        label.EnableViewState = False
        Return label
    End Function

    ''' <summary>
    ''' Caption cell of the modified-on row.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control11() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim cell As New System.Web.UI.HtmlControls.HtmlTableCell("td")
        CType(cell, System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldName")
        Dim label As TCAdmin.SDK.Web.UI.Label
        Dim parser As System.Web.UI.IParserAccessor = cell
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "            "))
        label = __BuildControlLabelModifiedOn()
        parser.AddParsedSubObject(label)
        Return cell
    End Function

    ''' <summary>
    ''' Display label for the modification date. It starts empty and keeps view state.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelModifiedOnDisplay() As TCAdmin.SDK.Web.UI.Label
        Dim label As New TCAdmin.SDK.Web.UI.Label()
        LabelModifiedOnDisplay = label
        label.SkinID = "Label"
        label.ApplyStyleSheetSkin(Me.Page)
        label.ID = "LabelModifiedOnDisplay"
        Return label
    End Function

    ''' <summary>
    ''' Panel around LabelModifiedOnDisplay, stored in PanelModifiedOn.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPanelModifiedOn() As TCAdmin.SDK.Web.UI.Panel
        Dim panel As New TCAdmin.SDK.Web.UI.Panel()
        PanelModifiedOn = panel
        panel.ApplyStyleSheetSkin(Me.Page)
        panel.ID = "PanelModifiedOn"
        Dim label As TCAdmin.SDK.Web.UI.Label
        Dim parser As System.Web.UI.IParserAccessor = panel
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "            "))
        label = __BuildControlLabelModifiedOnDisplay()
        parser.AddParsedSubObject(label)
        Return panel
    End Function

    ''' <summary>
    ''' Value cell of the modified-on row, wrapping the panel in whitespace literals.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control12() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim cell As New System.Web.UI.HtmlControls.HtmlTableCell("td")
        CType(cell, System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldValue")
        Dim panel As TCAdmin.SDK.Web.UI.Panel
        Dim parser As System.Web.UI.IParserAccessor = cell
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "            "))
        panel = __BuildControlPanelModifiedOn()
        parser.AddParsedSubObject(panel)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        "))
        Return cell
    End Function

    ''' <summary>
    ''' Adds the modified-on caption and value cells to the row in that order.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control10(ByVal cells As System.Web.UI.HtmlControls.HtmlTableCellCollection)
        Dim nameCell As System.Web.UI.HtmlControls.HtmlTableCell = __BuildControl__control11()
        cells.Add(nameCell)
        Dim valueCell As System.Web.UI.HtmlControls.HtmlTableCell = __BuildControl__control12()
        cells.Add(valueCell)
    End Sub

    ''' <summary>
    ''' Modified-on row, stored in TRModifiedOn and hidden until shown by other code.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTRModifiedOn() As System.Web.UI.HtmlControls.HtmlTableRow
        Dim row As New System.Web.UI.HtmlControls.HtmlTableRow()
        TRModifiedOn = row
        row.Visible = False
        row.ID = "TRModifiedOn"
        __BuildControl__control10(row.Cells)
        Return row
    End Function

    ''' <summary>
    ''' Caption label for the modified-by row, with fixed text and view state off.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelModifiedBy() As TCAdmin.SDK.Web.UI.Label
        Dim label As New TCAdmin.SDK.Web.UI.Label()
        LabelModifiedBy = label
        label.SkinID = "Label"
        label.ApplyStyleSheetSkin(Me.Page)
        label.ID = "LabelModifiedBy"
        label.Text = "Modified By:"
        label.EnableViewState = False
        Return label
    End Function

    ''' <summary>
    ''' Caption cell of the modified-by row.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control14() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim cell As New System.Web.UI.HtmlControls.HtmlTableCell("td")
        CType(cell, System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldName")
        Dim label As TCAdmin.SDK.Web.UI.Label
        Dim parser As System.Web.UI.IParserAccessor = cell
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "            "))
        label = __BuildControlLabelModifiedBy()
        parser.AddParsedSubObject(label)
        Return cell
    End Function

    ''' <summary>
    ''' Display label for the last modifier. It starts empty and keeps view state.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelModifiedByDisplay() As TCAdmin.SDK.Web.UI.Label
        Dim label As New TCAdmin.SDK.Web.UI.Label()
        LabelModifiedByDisplay = label
        label.SkinID = "Label"
        label.ApplyStyleSheetSkin(Me.Page)
        label.ID = "LabelModifiedByDisplay"
        Return label
    End Function

    ''' <summary>
    ''' Panel around LabelModifiedByDisplay, stored in PanelModifiedBy.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPanelModifiedBy() As TCAdmin.SDK.Web.UI.Panel
        Dim panel As New TCAdmin.SDK.Web.UI.Panel()
        PanelModifiedBy = panel
        panel.ApplyStyleSheetSkin(Me.Page)
        panel.ID = "PanelModifiedBy"
        Dim label As TCAdmin.SDK.Web.UI.Label
        Dim parser As System.Web.UI.IParserAccessor = panel
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "            "))
        label = __BuildControlLabelModifiedByDisplay()
        parser.AddParsedSubObject(label)
        Return panel
    End Function

    ''' <summary>
    ''' Value cell of the modified-by row, wrapping the panel in whitespace literals.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control15() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim cell As New System.Web.UI.HtmlControls.HtmlTableCell("td")
        CType(cell, System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldValue")
        Dim panel As TCAdmin.SDK.Web.UI.Panel
        Dim parser As System.Web.UI.IParserAccessor = cell
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "            "))
        panel = __BuildControlPanelModifiedBy()
        parser.AddParsedSubObject(panel)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        "))
        Return cell
    End Function

    ''' <summary>
    ''' Adds the modified-by caption and value cells to the row in that order.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control13(ByVal cells As System.Web.UI.HtmlControls.HtmlTableCellCollection)
        Dim nameCell As System.Web.UI.HtmlControls.HtmlTableCell = __BuildControl__control14()
        cells.Add(nameCell)
        Dim valueCell As System.Web.UI.HtmlControls.HtmlTableCell = __BuildControl__control15()
        cells.Add(valueCell)
    End Sub

    ''' <summary>
    ''' Modified-by row, stored in TRModifiedBy and hidden at build time.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTRModifiedBy() As System.Web.UI.HtmlControls.HtmlTableRow
        Dim row As New System.Web.UI.HtmlControls.HtmlTableRow()
        TRModifiedBy = row
        row.Visible = False
        row.ID = "TRModifiedBy"
        __BuildControl__control13(row.Cells)
        Return row
    End Function

    ''' <summary>
    ''' Adds exactly five rows to the control, with no whitespace literals between them, in this
    ''' order: notes, created on, created by, modified on, modified by. Child indexes 0 to 4
    ''' therefore match that order, which __Render__control1 depends on.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControlTree(ByVal ctrl As interface_base_usercontrols_recordinformation_ascx)
        ' The notes row is built before the other row variables are declared, but it is still
        ' added first, so it stays at child index 0.
        Dim notesRow As System.Web.UI.HtmlControls.HtmlTableRow = __BuildControlTRNotes()
        Dim createdOnRow, createdByRow, modifiedOnRow, modifiedByRow As System.Web.UI.HtmlControls.HtmlTableRow
        Dim parser As System.Web.UI.IParserAccessor = ctrl
        parser.AddParsedSubObject(notesRow)
        createdOnRow = __BuildControlTRCreatedOn()
        parser.AddParsedSubObject(createdOnRow)
        createdByRow = __BuildControlTRCreatedBy()
        parser.AddParsedSubObject(createdByRow)
        modifiedOnRow = __BuildControlTRModifiedOn()
        parser.AddParsedSubObject(modifiedOnRow)
        modifiedByRow = __BuildControlTRModifiedBy()
        parser.AddParsedSubObject(modifiedByRow)
        ' Replaces default child rendering with __Render__control1. The whitespace between rows is
        ' then written by the render method, because the tree holds none.
        ctrl.SetRenderMethodDelegate(New System.Web.UI.RenderMethod(AddressOf __Render__control1))
    End Sub

    ''' <summary>
    ''' Writes the five rows by fixed index. Adding, removing or reordering children in
    ''' __BuildControlTree without changing these indexes would render the wrong rows or throw
    ''' ArgumentOutOfRangeException. Hidden rows produce no output from RenderControl, and the
    ''' separator whitespace is still written.
    ''' </summary>
    Private Sub __Render__control1(ByVal writer As System.Web.UI.HtmlTextWriter, ByVal parameterContainer As System.Web.UI.Control)
        ' At design time the rows are wrapped in a table so the designer can show them. At run
        ' time the rows are written without a table, so the host page must supply the enclosing
        ' table element.
        If Me.DesignMode Then
            writer.Write(vbCrLf & "<table>" & vbCrLf)
        End If
        ' Index 0 is the notes row. Indexes 1 to 4 are created on, created by, modified on and
        ' modified by.
        parameterContainer.Controls(0).RenderControl(writer)
        writer.Write(vbCrLf & "    ")
        parameterContainer.Controls(1).RenderControl(writer)
        writer.Write(vbCrLf & "    ")
        parameterContainer.Controls(2).RenderControl(writer)
        writer.Write(vbCrLf & "    ")
        parameterContainer.Controls(3).RenderControl(writer)
        writer.Write(vbCrLf & "    ")
        parameterContainer.Controls(4).RenderControl(writer)
        ' Final line break after the last row, written in every mode before the optional
        ' design-time closing tag.
        writer.Write(vbCrLf)
        If Me.DesignMode Then
            writer.Write(vbCrLf & "</table>" & vbCrLf)
        End If
    End Sub

    ''' <summary>
    ''' Runs during construction of the control, before any lifecycle events, so every row and label
    ''' member is assigned before other code uses it.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub FrameworkInitialize()
        ' The base initialization runs first, so the base is set up before the string resource
        ' pointer is set and children are added.
        MyBase.FrameworkInitialize()
        ' Passes the shared string resource, at offset 0, to the base before the tree is built.
        Me.SetStringResourcePointer(__stringResource, 0)
        ' Builds the control tree into this instance and installs the render delegate.
        __BuildControlTree(Me)
    End Sub
End Class
End Namespace
