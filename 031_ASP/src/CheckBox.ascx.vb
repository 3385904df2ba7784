' Builds the editor for a checkbox form item: three label and text box pairs for the checkbox's
' text, its value when checked and its value when unchecked. FrameworkInitialize calls
' __BuildControlTree, which gets each control from its own builder function, adds the six as
' children in a fixed order, and installs a render delegate. That delegate writes the children
' into table rows by their child index, so the order in which they are added must match the
' indices it reads.
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports TCAdmin.SDK
Imports Web.Base
Namespace ASP
<System.Runtime.CompilerServices.CompilerGlobalScope()>
Public Class interface_base_usercontrols_dynamicforms_formbuilder_checkbox_ascx
    Inherits CheckBoxFormItem

    ''' <summary>
    ''' Shared by every instance; the constructor sets it to True on the first construction.
    ''' </summary>
    Private Shared __initialized As Boolean

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Sub New()
        ' Records the control's application-relative path, which ASP.NET uses to resolve relative
        ' URLs for this control.
        Me.AppRelativeVirtualPath = "~/Interface/Base/UserControls/DynamicForms/FormBuilder/CheckBox.ascx"
        If Not __initialized Then
            __initialized = True
        End If
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelCheckBoxText() As Global.TCAdmin.SDK.Web.UI.Label
        ' Each builder stores the new control in its matching member before configuring it, so the
        ' class's other code can reach it by name.
        Dim newLabel As New Global.TCAdmin.SDK.Web.UI.Label()
        LabelCheckBoxText = newLabel
        ' SkinID must be set before ApplyStyleSheetSkin, because the skin is looked up in the
        ' page's theme by that ID.
        newLabel.SkinID = "Label"
        newLabel.ApplyStyleSheetSkin(Me.Page)
        newLabel.ID = "LabelCheckBoxText"
        newLabel.Text = "Text:"
        ' The caption never changes, so keeping it in view state would only enlarge the page.
        newLabel.EnableViewState = False
        Return newLabel
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTextBoxCheckBoxText() As Global.TCAdmin.SDK.Web.UI.TextBox
        ' Unlike the labels, text boxes keep view state enabled, since their text is what the user
        ' edits.
        Dim newTextBox As New Global.TCAdmin.SDK.Web.UI.TextBox()
        TextBoxCheckBoxText = newTextBox
        newTextBox.SkinID = "TextBox"
        newTextBox.ApplyStyleSheetSkin(Me.Page)
        newTextBox.ID = "TextBoxCheckBoxText"
        newTextBox.ToolTip = "The text that will be to the right of the checkbox."
        Return newTextBox
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelOnValue() As Global.TCAdmin.SDK.Web.UI.Label
        Dim newLabel As New Global.TCAdmin.SDK.Web.UI.Label()
        LabelOnValue = newLabel
        newLabel.SkinID = "Label"
        newLabel.ApplyStyleSheetSkin(Me.Page)
        newLabel.ID = "LabelOnValue"
        newLabel.EnableViewState = False
        newLabel.Text = "On Value:"
        Return newLabel
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTextBoxOnValue() As Global.TCAdmin.SDK.Web.UI.TextBox
        Dim newTextBox As New Global.TCAdmin.SDK.Web.UI.TextBox()
        TextBoxOnValue = newTextBox
        newTextBox.SkinID = "TextBox"
        newTextBox.ApplyStyleSheetSkin(Me.Page)
        newTextBox.ID = "TextBoxOnValue"
        newTextBox.ToolTip = "Specify the value used when the checkbox is checked."
        Return newTextBox
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelOffValue() As Global.TCAdmin.SDK.Web.UI.Label
        Dim newLabel As New Global.TCAdmin.SDK.Web.UI.Label()
        LabelOffValue = newLabel
        newLabel.SkinID = "Label"
        newLabel.ApplyStyleSheetSkin(Me.Page)
        newLabel.ID = "LabelOffValue"
        newLabel.EnableViewState = False
        newLabel.Text = "Off Value:"
        Return newLabel
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTextBoxOffValue() As Global.TCAdmin.SDK.Web.UI.TextBox
        Dim newTextBox As New Global.TCAdmin.SDK.Web.UI.TextBox()
        TextBoxOffValue = newTextBox
        newTextBox.SkinID = "TextBox"
        newTextBox.ApplyStyleSheetSkin(Me.Page)
        newTextBox.ID = "TextBoxOffValue"
        newTextBox.ToolTip = "Specify the value used when the checkbox is not checked."
        Return newTextBox
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControlTree(ByVal __ctrl As interface_base_usercontrols_dynamicforms_formbuilder_checkbox_ascx)
        ' Add order fixes the child indices: text label 0, text box 1, on label 2, on box 3, off
        ' label 4, off box 5.
        Dim checkBoxTextLabel As Global.TCAdmin.SDK.Web.UI.Label = __BuildControlLabelCheckBoxText()
        Dim checkBoxTextBox As Global.TCAdmin.SDK.Web.UI.TextBox
        Dim onValueLabel As Global.TCAdmin.SDK.Web.UI.Label
        Dim onValueTextBox As Global.TCAdmin.SDK.Web.UI.TextBox
        Dim offValueLabel As Global.TCAdmin.SDK.Web.UI.Label
        Dim offValueTextBox As Global.TCAdmin.SDK.Web.UI.TextBox
        ' AddParsedSubObject through IParserAccessor appends each control to this control's
        ' Controls collection.
        Dim parser As System.Web.UI.IParserAccessor = __ctrl
        parser.AddParsedSubObject(checkBoxTextLabel)
        checkBoxTextBox = __BuildControlTextBoxCheckBoxText()
        parser.AddParsedSubObject(checkBoxTextBox)
        onValueLabel = __BuildControlLabelOnValue()
        parser.AddParsedSubObject(onValueLabel)
        onValueTextBox = __BuildControlTextBoxOnValue()
        parser.AddParsedSubObject(onValueTextBox)
        offValueLabel = __BuildControlLabelOffValue()
        parser.AddParsedSubObject(offValueLabel)
        offValueTextBox = __BuildControlTextBoxOffValue()
        parser.AddParsedSubObject(offValueTextBox)
        ' From here on this delegate renders the children instead of the default loop over the
        ' Controls collection.
        __ctrl.SetRenderMethodDelegate(New System.Web.UI.RenderMethod(AddressOf __Render__control1))
    End Sub

    ''' <summary>
    ''' parameterContainer is this control, so Controls(0) through Controls(5) are the six children
    ''' in add order; moving an AddParsedSubObject call puts the wrong control in a cell.
    ''' </summary>
    Private Sub __Render__control1(ByVal __w As System.Web.UI.HtmlTextWriter, ByVal parameterContainer As System.Web.UI.Control)
        ' In design mode the rows are wrapped in a table so the designer gets complete markup; at
        ' run time only bare rows are written, so the hosting page must supply the enclosing
        ' table.
        If Me.DesignMode Then
            __w.Write(vbCrLf & "<table  cellspacing=""0"" cellpadding=""0"" border=""0"">" & vbCrLf)
        End If
        __w.Write(vbCrLf & "    <tr>" & vbCrLf & "        <td class=""FieldName"">")
        parameterContainer.Controls(0).RenderControl(__w)
        __w.Write("</td>" & vbCrLf & "        <td class=""FieldValue"">" & vbCrLf & "            ")
        parameterContainer.Controls(1).RenderControl(__w)
        __w.Write("</td>" & vbCrLf & "    </tr>" & vbCrLf & "    <tr>" & vbCrLf & "        <td class=""FieldName"">" & vbCrLf & "            ")
        parameterContainer.Controls(2).RenderControl(__w)
        __w.Write("</td>" & vbCrLf & "        <td class=""FieldValue"">" & vbCrLf & "            ")
        parameterContainer.Controls(3).RenderControl(__w)
        __w.Write("</td>" & vbCrLf & "    </tr>" & vbCrLf & "    <tr>" & vbCrLf & "        <td class=""FieldName"">" & vbCrLf & "            ")
        parameterContainer.Controls(4).RenderControl(__w)
        __w.Write("</td>" & vbCrLf & "        <td class=""FieldValue"">" & vbCrLf & "            ")
        parameterContainer.Controls(5).RenderControl(__w)
        __w.Write("</td>" & vbCrLf & "    </tr>" & vbCrLf)
        If Me.DesignMode Then
            __w.Write(vbCrLf & "</table>" & vbCrLf)
        End If
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub FrameworkInitialize()
        ' The base initialization runs first, then the child controls are built and the render
        ' delegate installed.
        MyBase.FrameworkInitialize()
        __BuildControlTree(Me)
    End Sub

End Class
End Namespace
