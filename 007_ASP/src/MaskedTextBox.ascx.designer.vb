Option Strict On
Option Explicit On

Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls

Namespace ASP
<System.Runtime.CompilerServices.CompilerGlobalScope()>
Public Class interface_base_usercontrols_dynamicforms_formbuilder_common_maskedtextbox_ascx
    Inherits Global.Web.Base.MaskedTextBoxFormItem

    Private Shared __initialized As Boolean

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Sub New()
        Me.AppRelativeVirtualPath = "~/Interface/Base/UserControls/DynamicForms/FormBuilder/Common/MaskedTextBox.ascx"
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
    Protected ReadOnly Property Profile() As Global.System.Web.Profile.DefaultProfile
        Get
            Return CType(Me.Context.Profile,Global.System.Web.Profile.DefaultProfile)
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
    Protected ReadOnly Property ApplicationInstance() As Global.ASP.global_asax
        Get
            Return CType(Me.Context.ApplicationInstance,Global.ASP.global_asax)
        End Get
    End Property

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadAjaxManagerProxy1() As Global.Telerik.Web.UI.RadAjaxManagerProxy
        Dim proxy As New Global.Telerik.Web.UI.RadAjaxManagerProxy()
        RadAjaxManagerProxy1 = proxy
        proxy.ID = "RadAjaxManagerProxy1"
        Return proxy
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelMask() As Global.TCAdmin.SDK.Web.UI.Label
        Dim label As New Global.TCAdmin.SDK.Web.UI.Label()
        LabelMask = label
        label.SkinID = "Label"
        label.ApplyStyleSheetSkin(Me.Page)
        label.ID = "LabelMask"
        label.Text = "Mask:"
        label.EnableViewState = False
        Return label
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTextBoxMask() As Global.TCAdmin.SDK.Web.UI.TextBox
        Dim textBox As New Global.TCAdmin.SDK.Web.UI.TextBox()
        TextBoxMask = textBox
        textBox.SkinID = "TextBox"
        textBox.ApplyStyleSheetSkin(Me.Page)
        textBox.ID = "TextBoxMask"
        textBox.ToolTip = "The mask that will be applied to the textbox."
        Return textBox
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelSaveFormat() As Global.TCAdmin.SDK.Web.UI.Label
        Dim label As New Global.TCAdmin.SDK.Web.UI.Label()
        LabelSaveFormat = label
        label.SkinID = "Label"
        label.ApplyStyleSheetSkin(Me.Page)
        label.ID = "LabelSaveFormat"
        label.EnableViewState = False
        label.Text = "Save:"
        Return label
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlItemText() As ListItem
        Dim item As New ListItem()
        item.Selected = True
        item.Value = "Text"
        item.Text = "Value only"
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlItemTextWithLiterals() As ListItem
        Dim item As New ListItem()
        item.Value = "TextWithLiterals"
        item.Text = "Value with literals"
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlItemTextWithPrompt() As ListItem
        Dim item As New ListItem()
        item.Value = "TextWithPrompt"
        item.Text = "Value with prompt"
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlItemTextWithPromptAndLiterals() As ListItem
        Dim item As New ListItem()
        item.Value = "TextWithPromptAndLiterals"
        item.Text = "Value with prompt and literals"
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControlSaveFormatItems(ByVal items As ListItemCollection)
        Dim itemText As ListItem = __BuildControlItemText()
        items.Add(itemText)
        Dim itemTextWithLiterals As ListItem = __BuildControlItemTextWithLiterals()
        items.Add(itemTextWithLiterals)
        Dim itemTextWithPrompt As ListItem = __BuildControlItemTextWithPrompt()
        items.Add(itemTextWithPrompt)
        Dim itemTextWithPromptAndLiterals As ListItem = __BuildControlItemTextWithPromptAndLiterals()
        items.Add(itemTextWithPromptAndLiterals)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlDropDownListSaveFormat() As Global.TCAdmin.SDK.Web.UI.DropDownList
        Dim dropDown As New Global.TCAdmin.SDK.Web.UI.DropDownList()
        DropDownListSaveFormat = dropDown
        dropDown.SkinID = "DropDownList"
        dropDown.ApplyStyleSheetSkin(Me.Page)
        dropDown.ID = "DropDownListSaveFormat"
        dropDown.ToolTip = "Specify how the value will be formatted before being saved."
        __BuildControlSaveFormatItems(dropDown.Items)
        Return dropDown
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlCheckBoxHideOnBlur() As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim checkBox As New Global.TCAdmin.SDK.Web.UI.CheckBox()
        CheckBoxHideOnBlur = checkBox
        checkBox.SkinID = "CheckBox"
        checkBox.ApplyStyleSheetSkin(Me.Page)
        checkBox.ID = "CheckBoxHideOnBlur"
        checkBox.Text = "Hide prompt when not in focus"
        checkBox.ToolTip = "Specify if the mask prompt will be shown when the textbox does not have focus."
        Return checkBox
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLinkButtonPreview() As Global.TCAdmin.SDK.Web.UI.LinkButton
        Dim button As New Global.TCAdmin.SDK.Web.UI.LinkButton()
        LinkButtonPreview = button
        button.SkinID = "LinkButton"
        button.ApplyStyleSheetSkin(Me.Page)
        button.ID = "LinkButtonPreview"
        Dim parser As IParserAccessor = button
        parser.AddParsedSubObject(New LiteralControl("[ Preview ]"))
        Return button
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelPreview() As Global.TCAdmin.SDK.Web.UI.Label
        Dim label As New Global.TCAdmin.SDK.Web.UI.Label()
        LabelPreview = label
        label.SkinID = "Label"
        label.ApplyStyleSheetSkin(Me.Page)
        label.ID = "LabelPreview"
        label.EnableViewState = False
        label.Text = "Preview:"
        Return label
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPreviewNameCell() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        DirectCast(cell, IAttributeAccessor).SetAttribute("class", "FieldName")
        Dim label As Global.TCAdmin.SDK.Web.UI.Label
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
        label = __BuildControlLabelPreview()
        parser.AddParsedSubObject(label)
        Return cell
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlMaskedTextBoxPreview() As Global.TCAdmin.SDK.Web.UI.MaskedTextBox
        Dim maskedTextBox As New Global.TCAdmin.SDK.Web.UI.MaskedTextBox()
        MaskedTextBoxPreview = maskedTextBox
        maskedTextBox.SkinID = "MaskedTextBox"
        maskedTextBox.ApplyStyleSheetSkin(Me.Page)
        maskedTextBox.ID = "MaskedTextBoxPreview"
        maskedTextBox.ToolTip = "A preview of how the masked textbox will look in the editor. Click on 'Value' to see a preview of the formatted value."
        Return maskedTextBox
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLinkButtonSeePreviewValue() As Global.TCAdmin.SDK.Web.UI.LinkButton
        Dim button As New Global.TCAdmin.SDK.Web.UI.LinkButton()
        LinkButtonSeePreviewValue = button
        button.SkinID = "LinkButton"
        button.ApplyStyleSheetSkin(Me.Page)
        button.ID = "LinkButtonSeePreviewValue"
        Dim parser As IParserAccessor = button
        parser.AddParsedSubObject(New LiteralControl("[ Value ]"))
        Return button
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPreviewValueCell() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        DirectCast(cell, IAttributeAccessor).SetAttribute("class", "FieldValue")
        Dim maskedTextBox As Global.TCAdmin.SDK.Web.UI.MaskedTextBox
        Dim button As Global.TCAdmin.SDK.Web.UI.LinkButton
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
        maskedTextBox = __BuildControlMaskedTextBoxPreview()
        parser.AddParsedSubObject(maskedTextBox)
        button = __BuildControlLinkButtonSeePreviewValue()
        parser.AddParsedSubObject(button)
        Return cell
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControlPreviewCells(ByVal cells As HtmlTableCellCollection)
        Dim nameCell As HtmlTableCell = __BuildControlPreviewNameCell()
        cells.Add(nameCell)
        Dim valueCell As HtmlTableCell = __BuildControlPreviewValueCell()
        cells.Add(valueCell)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTRPreview() As HtmlTableRow
        Dim row As New HtmlTableRow()
        TRPreview = row
        row.ID = "TRPreview"
        row.Visible = False
        __BuildControlPreviewCells(row.Cells)
        Return row
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPreviewValueNameCell() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        DirectCast(cell, IAttributeAccessor).SetAttribute("class", "FieldName")
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        Return cell
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelValue() As Global.TCAdmin.SDK.Web.UI.Label
        Dim label As New Global.TCAdmin.SDK.Web.UI.Label()
        LabelValue = label
        label.SkinID = "Label"
        label.ApplyStyleSheetSkin(Me.Page)
        label.ID = "LabelValue"
        label.EnableViewState = False
        Return label
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPreviewValueValueCell() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        DirectCast(cell, IAttributeAccessor).SetAttribute("class", "FieldValue")
        Dim label As Global.TCAdmin.SDK.Web.UI.Label
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
        label = __BuildControlLabelValue()
        parser.AddParsedSubObject(label)
        Return cell
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControlPreviewValueCells(ByVal cells As HtmlTableCellCollection)
        Dim nameCell As HtmlTableCell = __BuildControlPreviewValueNameCell()
        cells.Add(nameCell)
        Dim valueCell As HtmlTableCell = __BuildControlPreviewValueValueCell()
        cells.Add(valueCell)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTRPreviewValue() As HtmlTableRow
        Dim row As New HtmlTableRow()
        TRPreviewValue = row
        row.ID = "TRPreviewValue"
        row.Visible = False
        __BuildControlPreviewValueCells(row.Cells)
        Return row
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControlTree(ByVal container As interface_base_usercontrols_dynamicforms_formbuilder_common_maskedtextbox_ascx)
        Dim proxy As Global.Telerik.Web.UI.RadAjaxManagerProxy = __BuildControlRadAjaxManagerProxy1()
        Dim labelMaskControl As Global.TCAdmin.SDK.Web.UI.Label
        Dim textBoxMaskControl As Global.TCAdmin.SDK.Web.UI.TextBox
        Dim labelSaveFormatControl As Global.TCAdmin.SDK.Web.UI.Label
        Dim dropDownSaveFormatControl As Global.TCAdmin.SDK.Web.UI.DropDownList
        Dim checkBoxHideOnBlurControl As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim linkButtonPreviewControl As Global.TCAdmin.SDK.Web.UI.LinkButton
        Dim previewRow, previewValueRow As HtmlTableRow
        Dim parser As IParserAccessor = container
        parser.AddParsedSubObject(proxy)
        labelMaskControl = __BuildControlLabelMask()
        parser.AddParsedSubObject(labelMaskControl)
        textBoxMaskControl = __BuildControlTextBoxMask()
        parser.AddParsedSubObject(textBoxMaskControl)
        labelSaveFormatControl = __BuildControlLabelSaveFormat()
        parser.AddParsedSubObject(labelSaveFormatControl)
        dropDownSaveFormatControl = __BuildControlDropDownListSaveFormat()
        parser.AddParsedSubObject(dropDownSaveFormatControl)
        checkBoxHideOnBlurControl = __BuildControlCheckBoxHideOnBlur()
        parser.AddParsedSubObject(checkBoxHideOnBlurControl)
        linkButtonPreviewControl = __BuildControlLinkButtonPreview()
        parser.AddParsedSubObject(linkButtonPreviewControl)
        previewRow = __BuildControlTRPreview()
        parser.AddParsedSubObject(previewRow)
        previewValueRow = __BuildControlTRPreviewValue()
        parser.AddParsedSubObject(previewValueRow)
        container.SetRenderMethodDelegate(New RenderMethod(AddressOf __RenderControlTree))
    End Sub

    Private Sub __RenderControlTree(ByVal writer As HtmlTextWriter, ByVal parameterContainer As Control)
        parameterContainer.Controls(0).RenderControl(writer)
        writer.Write(vbCrLf)
        writer.Write(vbCrLf & "    <tr>" & vbCrLf & "        <td class=""FieldName"">")
        parameterContainer.Controls(1).RenderControl(writer)
        writer.Write("</td>" & vbCrLf & "        <td class=""FieldValue"">" & vbCrLf & "            ")
        parameterContainer.Controls(2).RenderControl(writer)
        writer.Write("</td>" & vbCrLf & "    </tr>" & vbCrLf & "    <tr>" & vbCrLf & "        <td class=""FieldName"">" & vbCrLf & "            ")
        parameterContainer.Controls(3).RenderControl(writer)
        writer.Write("</td>" & vbCrLf & "        <td class=""FieldValue"">" & vbCrLf & "            ")
        parameterContainer.Controls(4).RenderControl(writer)
        writer.Write("</td>" & vbCrLf & "    </tr>" & vbCrLf & "    <tr>" & vbCrLf & "        <td class=""FieldName"">" & vbCrLf & "        </td>" & vbCrLf & "        <td class=""FieldValue"">" & vbCrLf & "            ")
        parameterContainer.Controls(5).RenderControl(writer)
        writer.Write("</td>" & vbCrLf & "    </tr>" & vbCrLf & "    <tr>" & vbCrLf & "        <td class=""FieldName"">" & vbCrLf & "        </td>" & vbCrLf & "        <td class=""FieldValue"">" & vbCrLf & "            ")
        parameterContainer.Controls(6).RenderControl(writer)
        writer.Write("</td>" & vbCrLf & "    </tr>" & vbCrLf & "    ")
        parameterContainer.Controls(7).RenderControl(writer)
        writer.Write(vbCrLf & "    ")
        parameterContainer.Controls(8).RenderControl(writer)
        writer.Write(vbCrLf)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize()
        __BuildControlTree(Me)
    End Sub
End Class
End Namespace
