' Builds the edit form for a rule that removes a line from a file, as a two-column HTML table of
' labels and inputs. The inputs are operating system and event drop-downs, a file box, a line box
' with a regular-expression option, an error option, and Apply, Delete and Cancel buttons. The
' constructor reads the string resource into shared fields for the first instance only.
' FrameworkInitialize then hands that resource to the control and calls __BuildControlTree. That
' method joins literal markup and controls in render order, asking one builder function per
' control. Each builder also stores its control in an inherited field, so base-class code can read
' the user's values.
Imports TCAdmin

Namespace ASP
<Global.System.Runtime.CompilerServices.CompilerGlobalScope()>
Partial Class interface_gamehosting_usercontrols_editmodremoveline_ascx
    Inherits Web.GameHosting.EditModRemoveLine

    ''' <summary>
    ''' Shared by every instance of this class, so the resource is read by the first constructor to
    ''' run and reused by the rest.
    ''' </summary>
    Private Shared __initialized As Boolean
    ''' <summary>
    ''' Filled in the constructor and passed to SetStringResourcePointer in FrameworkInitialize, so
    ''' the constructor must run first for the pointer to be set.
    ''' </summary>
    Private Shared __stringResource As Object

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Public Sub New()
        ' The framework uses this app-relative path as the control's location, for example when
        ' resolving "~" paths relative to it.
        Me.AppRelativeVirtualPath = "~/Interface/GameHosting/UserControls/EditModRemoveLine.ascx"
        If Not __initialized Then
            __stringResource = Me.ReadStringResource()
            __initialized = True
        End If
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelOperatingSystem() As Global.TCAdmin.SDK.Web.UI.Label
        Dim label As New Global.TCAdmin.SDK.Web.UI.Label()
        ' The inherited field is assigned before any setup, so base-class code sees this same
        ' instance once the tree is built.
        LabelOperatingSystem = label
        label.SkinID = "Label"
        ' The skin is applied after SkinID is set because the lookup uses that ID; properties set
        ' afterwards override values from the skin.
        label.ApplyStyleSheetSkin(Me.Page)
        label.ID = "LabelOperatingSystem"
        ' The caption is fixed text rebuilt on every request, so keeping it in view state would
        ' only add page weight.
        label.EnableViewState = False
        label.Text = "Operating System:"
        Return label
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlDropDownOperatingSystem() As Global.TCAdmin.SDK.Web.UI.DropDownList
        Dim dropDown As New Global.TCAdmin.SDK.Web.UI.DropDownList()
        DropDownOperatingSystem = dropDown
        dropDown.SkinID = "DropDownList"
        dropDown.ApplyStyleSheetSkin(Me.Page)
        dropDown.ID = "DropDownOperatingSystem"
        ' The list is bound to an enum named by assembly and full type name as strings, so
        ' renaming that enum is not caught at compile time.
        dropDown.EnumAssembly = "TCAdmin.SDK"
        dropDown.EnumType = "TCAdmin.SDK.Resources.Objects.OperatingSystem"
        dropDown.ToolTip = "The operating system where this line can be added/replaced."
        Return dropDown
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelEvent() As Global.TCAdmin.SDK.Web.UI.Label
        Dim label As New Global.TCAdmin.SDK.Web.UI.Label()
        LabelEvent = label
        label.SkinID = "Label"
        label.ApplyStyleSheetSkin(Me.Page)
        label.ID = "LabelEvent"
        label.EnableViewState = False
        label.Text = "Event:"
        Return label
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlDropDownListEvent() As Global.TCAdmin.SDK.Web.UI.DropDownList
        Dim dropDown As New Global.TCAdmin.SDK.Web.UI.DropDownList()
        DropDownListEvent = dropDown
        dropDown.SkinID = "DropDownList"
        dropDown.ApplyStyleSheetSkin(Me.Page)
        dropDown.ID = "DropDownListEvent"
        ' This enum comes from a different assembly than the operating-system list above; each
        ' pair of strings must match its own assembly.
        dropDown.EnumAssembly = "TCAdmin.GameHosting.SDK"
        dropDown.EnumType = "TCAdmin.GameHosting.SDK.Resources.Objects.AddLineEvent"
        dropDown.ToolTip = "The event when this line can be added/replaced."
        Return dropDown
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelFile() As Global.TCAdmin.SDK.Web.UI.Label
        Dim label As New Global.TCAdmin.SDK.Web.UI.Label()
        LabelFile = label
        label.SkinID = "Label"
        label.ApplyStyleSheetSkin(Me.Page)
        label.ID = "LabelFile"
        label.EnableViewState = False
        label.Text = "File:"
        Return label
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTextBoxFile() As Global.TCAdmin.SDK.Web.UI.TextBox
        Dim textBox As New Global.TCAdmin.SDK.Web.UI.TextBox()
        TextBoxFile = textBox
        textBox.SkinID = "TextBox"
        textBox.ApplyStyleSheetSkin(Me.Page)
        textBox.ID = "TextBoxFile"
        Return textBox
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelFindLine() As Global.TCAdmin.SDK.Web.UI.Label
        Dim label As New Global.TCAdmin.SDK.Web.UI.Label()
        LabelFindLine = label
        label.SkinID = "Label"
        label.ApplyStyleSheetSkin(Me.Page)
        label.ID = "LabelFindLine"
        label.EnableViewState = False
        label.Text = "Remove Line:"
        Return label
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTextBoxFindLine() As Global.TCAdmin.SDK.Web.UI.TextBox
        Dim textBox As New Global.TCAdmin.SDK.Web.UI.TextBox()
        TextBoxFindLine = textBox
        textBox.SkinID = "TextBox"
        textBox.ApplyStyleSheetSkin(Me.Page)
        textBox.ID = "TextBoxFindLine"
        ' On focus, browser script stores this box's client id in a global window variable, so
        ' other page script can tell which field was focused last.
        DirectCast(textBox, Global.System.Web.UI.IAttributeAccessor).SetAttribute("onfocus", "window.SelectedCommandLineField=this.id;")
        textBox.ToolTip = "Enter the line to delete."
        Return textBox
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlCheckBoxRegEx() As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim checkBox As New Global.TCAdmin.SDK.Web.UI.CheckBox()
        CheckBoxRegEx = checkBox
        checkBox.SkinID = "CheckBox"
        checkBox.ApplyStyleSheetSkin(Me.Page)
        checkBox.ID = "CheckBoxRegEx"
        ' When checked, the text in the line box is meant to be read as a pattern instead of
        ' literal text; the matching itself is done by base-class code.
        checkBox.Text = "Regular expression"
        checkBox.ToolTip = "Check if the line to delete is a regular expression."
        Return checkBox
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlCheckBoxError() As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim checkBox As New Global.TCAdmin.SDK.Web.UI.CheckBox()
        CheckBoxError = checkBox
        checkBox.SkinID = "CheckBox"
        checkBox.ApplyStyleSheetSkin(Me.Page)
        checkBox.ID = "CheckBoxError"
        ' Unlike the regular-expression box, this one gets no tooltip, and its label cell in the
        ' table is left empty.
        checkBox.Text = "Error if line can't be removed"
        Return checkBox
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlButtonApply() As Global.TCAdmin.SDK.Web.UI.Button
        Dim button As New Global.TCAdmin.SDK.Web.UI.Button()
        ButtonApply = button
        button.SkinID = "OKButton"
        button.ApplyStyleSheetSkin(Me.Page)
        button.ID = "ButtonApply"
        button.Text = "Apply"
        ' The command name bubbles up to the containing data control, which tells Update, Delete
        ' and Cancel apart by this string alone; the same holds for the other two buttons.
        button.CommandName = "Update"
        button.AvailableInDemoMode = True
        Return button
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlButtonDelete() As Global.TCAdmin.SDK.Web.UI.Button
        Dim button As New Global.TCAdmin.SDK.Web.UI.Button()
        ButtonDelete = button
        button.SkinID = "DeleteButton"
        button.ApplyStyleSheetSkin(Me.Page)
        button.ID = "ButtonDelete"
        button.Text = "Delete"
        button.CommandName = "Delete"
        button.AvailableInDemoMode = True
        Return button
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlButtonCancel() As Global.TCAdmin.SDK.Web.UI.Button
        Dim button As New Global.TCAdmin.SDK.Web.UI.Button()
        ButtonCancel = button
        button.SkinID = "CancelButton"
        button.ApplyStyleSheetSkin(Me.Page)
        button.ID = "ButtonCancel"
        button.Text = "Cancel"
        button.CommandName = "Cancel"
        button.AvailableInDemoMode = True
        Return button
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControlTree(ByVal __ctrl As interface_gamehosting_usercontrols_editmodremoveline_ascx)
        Dim labelOperatingSystemControl As Global.TCAdmin.SDK.Web.UI.Label
        Dim checkBoxErrorControl As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim buttonApplyControl, buttonDeleteControl, buttonCancelControl As Global.TCAdmin.SDK.Web.UI.Button
        Dim dropDownOperatingSystemControl As Global.TCAdmin.SDK.Web.UI.DropDownList
        Dim labelEventControl As Global.TCAdmin.SDK.Web.UI.Label
        Dim dropDownListEventControl As Global.TCAdmin.SDK.Web.UI.DropDownList
        Dim labelFileControl As Global.TCAdmin.SDK.Web.UI.Label
        Dim textBoxFileControl As Global.TCAdmin.SDK.Web.UI.TextBox
        Dim labelFindLineControl As Global.TCAdmin.SDK.Web.UI.Label
        Dim textBoxFindLineControl As Global.TCAdmin.SDK.Web.UI.TextBox
        Dim checkBoxRegExControl As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim parser As Global.System.Web.UI.IParserAccessor = __ctrl
        ' Opens the table with a spacer row and the first label cell; tags opened here stay open
        ' until later literals close them.
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "<table class=""Table GridEditItem"" cellpadding=""0"" cellspacing=""0"" border=""0"">" & vbCrLf & "    <tr>" & vbCrLf & "        <td class=""TCAdmin_VerticalSpacer"" colspan=""2"">" & vbCrLf & "        </td>" & vbCrLf & "    </tr>" & vbCrLf & "    <tr>" & vbCrLf & "        <td class=""FieldName"">" & vbCrLf & "            "))
        labelOperatingSystemControl = __BuildControlLabelOperatingSystem()
        parser.AddParsedSubObject(labelOperatingSystemControl)
        ' Closes the label cell and opens the value cell. Every field follows this pattern: label
        ' between FieldName tags, input between FieldValue tags.
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        </td>" & vbCrLf & "        <td class=""FieldValue"">" & vbCrLf & "            "))
        dropDownOperatingSystemControl = __BuildControlDropDownOperatingSystem()
        parser.AddParsedSubObject(dropDownOperatingSystemControl)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        </td>" & vbCrLf & "    </tr>" & vbCrLf & "    <tr>" & vbCrLf & "        <td class=""FieldName"">" & vbCrLf & "            "))
        labelEventControl = __BuildControlLabelEvent()
        parser.AddParsedSubObject(labelEventControl)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        </td>" & vbCrLf & "        <td class=""FieldValue"">" & vbCrLf & "            "))
        dropDownListEventControl = __BuildControlDropDownListEvent()
        parser.AddParsedSubObject(dropDownListEventControl)
        ' From the File row on, the literals omit the line breaks around cells, which changes only
        ' whitespace in the output, not the layout.
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        </td>" & vbCrLf & "    </tr>" & vbCrLf & "    <tr>" & vbCrLf & "        <td class=""FieldName"">"))
        labelFileControl = __BuildControlLabelFile()
        parser.AddParsedSubObject(labelFileControl)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("</td>" & vbCrLf & "        <td class=""FieldValue"">"))
        textBoxFileControl = __BuildControlTextBoxFile()
        parser.AddParsedSubObject(textBoxFileControl)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("</td>" & vbCrLf & "    </tr>" & vbCrLf & "    <tr>" & vbCrLf & "        <td class=""FieldName"">"))
        labelFindLineControl = __BuildControlLabelFindLine()
        parser.AddParsedSubObject(labelFindLineControl)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("</td>" & vbCrLf & "        <td class=""FieldValue"">"))
        textBoxFindLineControl = __BuildControlTextBoxFindLine()
        parser.AddParsedSubObject(textBoxFindLineControl)
        ' No closing cell tag here, so the regular-expression box renders in the same cell as the
        ' line box, to its right.
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        "))
        checkBoxRegExControl = __BuildControlCheckBoxRegEx()
        parser.AddParsedSubObject(checkBoxRegExControl)
        ' Gives the error box its own row with an empty FieldName cell, so it lines up under the
        ' inputs.
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        </td>" & vbCrLf & "    </tr>" & vbCrLf & "    <tr>" & vbCrLf & "        <td class=""FieldName""></td>" & vbCrLf & "        <td class=""FieldValue"">"))
        checkBoxErrorControl = __BuildControlCheckBoxError()
        parser.AddParsedSubObject(checkBoxErrorControl)
        ' The three buttons share one centered cell spanning both columns, separated only by
        ' whitespace literals.
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("</td>" & vbCrLf & "    </tr>" & vbCrLf & "    <tr>" & vbCrLf & "        <td colspan=""2"" class=""Centered"">" & vbCrLf & "            "))
        buttonApplyControl = __BuildControlButtonApply()
        parser.AddParsedSubObject(buttonApplyControl)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "            "))
        buttonDeleteControl = __BuildControlButtonDelete()
        parser.AddParsedSubObject(buttonDeleteControl)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "            "))
        buttonCancelControl = __BuildControlButtonCancel()
        parser.AddParsedSubObject(buttonCancelControl)
        ' Closes the button row, adds a closing spacer row and ends the table. Adding or removing
        ' a field means keeping the open and close tags balanced across these fragments.
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "         </td>" & vbCrLf & "    </tr>" & vbCrLf & "    <tr>" & vbCrLf & "        <td class=""TCAdmin_VerticalSpacer"" colspan=""2"">" & vbCrLf & "        </td>" & vbCrLf & "    </tr>" & vbCrLf & "</table>"))
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub FrameworkInitialize()
        ' The base initialization runs first, before this control adds its own children.
        MyBase.FrameworkInitialize()
        Me.SetStringResourcePointer(__stringResource, 0)
        ' The tree is built during framework initialization, so all child controls and inherited
        ' fields exist before the page lifecycle events reach this control.
        __BuildControlTree(Me)
    End Sub

End Class
End Namespace
