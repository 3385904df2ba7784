Option Strict On
Option Explicit On

Namespace ASP
<System.Runtime.CompilerServices.CompilerGlobalScope()>
Public Class interface_gamehosting_usercontrols_editmodaddline_ascx
    Inherits Global.Web.GameHosting.EditModAddLine

    Private Shared __initialized As Boolean

    Private Shared __stringResource As Object

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Sub New()
        MyBase.New()
        Me.AppRelativeVirtualPath = "~/Interface/GameHosting/UserControls/EditModAddLine.ascx"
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
    Protected ReadOnly Property [Profile]() As System.Web.Profile.DefaultProfile
        Get
            Return CType(Me.Context.Profile,System.Web.Profile.DefaultProfile)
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
    Protected Shadows ReadOnly Property [ApplicationInstance]() As Global.ASP.global_asax
        Get
            Return CType(Me.Context.ApplicationInstance,Global.ASP.global_asax)
        End Get
    End Property

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelOperatingSystem() As Global.TCAdmin.SDK.Web.UI.Label
        Dim control As New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelOperatingSystem = control
        control.SkinID = "Label"
        control.ApplyStyleSheetSkin(Me.Page)
        control.ID = "LabelOperatingSystem"
        control.EnableViewState = False
        control.Text = "Operating System:"
        Return control
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlDropDownOperatingSystem() As Global.TCAdmin.SDK.Web.UI.DropDownList
        Dim control As New Global.TCAdmin.SDK.Web.UI.DropDownList()
        Me.DropDownOperatingSystem = control
        control.SkinID = "DropDownList"
        control.ApplyStyleSheetSkin(Me.Page)
        control.ID = "DropDownOperatingSystem"
        control.EnumAssembly = "TCAdmin.SDK"
        control.EnumType = "TCAdmin.SDK.Resources.Objects.OperatingSystem"
        control.ToolTip = "The operating system where this line can be added/replaced."
        Return control
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelEvent() As Global.TCAdmin.SDK.Web.UI.Label
        Dim control As New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelEvent = control
        control.SkinID = "Label"
        control.ApplyStyleSheetSkin(Me.Page)
        control.ID = "LabelEvent"
        control.EnableViewState = False
        control.Text = "Event:"
        Return control
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlDropDownListEvent() As Global.TCAdmin.SDK.Web.UI.DropDownList
        Dim control As New Global.TCAdmin.SDK.Web.UI.DropDownList()
        Me.DropDownListEvent = control
        control.SkinID = "DropDownList"
        control.ApplyStyleSheetSkin(Me.Page)
        control.ID = "DropDownListEvent"
        control.EnumAssembly = "TCAdmin.GameHosting.SDK"
        control.EnumType = "TCAdmin.GameHosting.SDK.Resources.Objects.AddLineEvent"
        control.ToolTip = "The event when this line can be added/replaced."
        Return control
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelFile() As Global.TCAdmin.SDK.Web.UI.Label
        Dim control As New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelFile = control
        control.SkinID = "Label"
        control.ApplyStyleSheetSkin(Me.Page)
        control.ID = "LabelFile"
        control.EnableViewState = False
        control.Text = "File:"
        Return control
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTextBoxFile() As Global.TCAdmin.SDK.Web.UI.TextBox
        Dim control As New Global.TCAdmin.SDK.Web.UI.TextBox()
        Me.TextBoxFile = control
        control.SkinID = "TextBox"
        control.ApplyStyleSheetSkin(Me.Page)
        control.ID = "TextBoxFile"
        Return control
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelPosition() As Global.TCAdmin.SDK.Web.UI.Label
        Dim control As New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelPosition = control
        control.SkinID = "Label"
        control.ApplyStyleSheetSkin(Me.Page)
        control.ID = "LabelPosition"
        control.EnableViewState = False
        control.Text = "Position:"
        Return control
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlDropDownListPosition() As Global.TCAdmin.SDK.Web.UI.DropDownList
        Dim control As New Global.TCAdmin.SDK.Web.UI.DropDownList()
        Me.DropDownListPosition = control
        control.SkinID = "DropDownList"
        control.ApplyStyleSheetSkin(Me.Page)
        control.ID = "DropDownListPosition"
        control.EnumAssembly = "TCAdmin.GameHosting.SDK"
        control.EnumType = "TCAdmin.GameHosting.SDK.Resources.Objects.AddLineType"
        Return control
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelFindLine() As Global.TCAdmin.SDK.Web.UI.Label
        Dim control As New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelFindLine = control
        control.SkinID = "Label"
        control.ApplyStyleSheetSkin(Me.Page)
        control.ID = "LabelFindLine"
        control.EnableViewState = False
        control.Text = "Find:"
        Return control
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTextBoxFindLine() As Global.TCAdmin.SDK.Web.UI.TextBox
        Dim control As New Global.TCAdmin.SDK.Web.UI.TextBox()
        Me.TextBoxFindLine = control
        control.SkinID = "TextBox"
        control.ApplyStyleSheetSkin(Me.Page)
        control.ID = "TextBoxFindLine"
        CType(control, System.Web.UI.IAttributeAccessor).SetAttribute("onfocus", "window.SelectedCommandLineField=this.id;")
        control.ToolTip = "Enter the line to search for. Does not apply to 'Start of file', 'End of file' positions."
        Return control
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlCheckBoxRegEx() As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim control As New Global.TCAdmin.SDK.Web.UI.CheckBox()
        Me.CheckBoxRegEx = control
        control.SkinID = "CheckBox"
        control.ApplyStyleSheetSkin(Me.Page)
        control.ID = "CheckBoxRegEx"
        control.Text = "Regular expression"
        control.ToolTip = "Check if the line to find is a regular expression."
        Return control
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelAddLine() As Global.TCAdmin.SDK.Web.UI.Label
        Dim control As New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelAddLine = control
        control.SkinID = "Label"
        control.ApplyStyleSheetSkin(Me.Page)
        control.ID = "LabelAddLine"
        control.EnableViewState = False
        control.Text = "New Line:"
        Return control
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTextBoxAddLine() As Global.TCAdmin.SDK.Web.UI.TextBox
        Dim control As New Global.TCAdmin.SDK.Web.UI.TextBox()
        Me.TextBoxAddLine = control
        control.SkinID = "TextBox"
        control.ApplyStyleSheetSkin(Me.Page)
        control.ID = "TextBoxAddLine"
        CType(control, System.Web.UI.IAttributeAccessor).SetAttribute("onfocus", "window.SelectedCommandLineField=this.id;")
        control.ToolTip = "Enter the line to add."
        Return control
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlCheckBoxSkipIfExists() As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim control As New Global.TCAdmin.SDK.Web.UI.CheckBox()
        Me.CheckBoxSkipIfExists = control
        control.SkinID = "CheckBox"
        control.ApplyStyleSheetSkin(Me.Page)
        control.ID = "CheckBoxSkipIfExists"
        control.Text = "Skip if line exists"
        Return control
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlCheckBoxError() As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim control As New Global.TCAdmin.SDK.Web.UI.CheckBox()
        Me.CheckBoxError = control
        control.SkinID = "CheckBox"
        control.ApplyStyleSheetSkin(Me.Page)
        control.ID = "CheckBoxError"
        control.Text = "Error if line can't be added/replaced"
        Return control
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlButtonApply() As Global.TCAdmin.SDK.Web.UI.Button
        Dim control As New Global.TCAdmin.SDK.Web.UI.Button()
        Me.ButtonApply = control
        control.SkinID = "OKButton"
        control.ApplyStyleSheetSkin(Me.Page)
        control.ID = "ButtonApply"
        control.Text = "Apply"
        control.CommandName = "Update"
        control.AvailableInDemoMode = True
        Return control
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlButtonDelete() As Global.TCAdmin.SDK.Web.UI.Button
        Dim control As New Global.TCAdmin.SDK.Web.UI.Button()
        Me.ButtonDelete = control
        control.SkinID = "DeleteButton"
        control.ApplyStyleSheetSkin(Me.Page)
        control.ID = "ButtonDelete"
        control.Text = "Delete"
        control.CommandName = "Delete"
        control.AvailableInDemoMode = True
        Return control
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlButtonCancel() As Global.TCAdmin.SDK.Web.UI.Button
        Dim control As New Global.TCAdmin.SDK.Web.UI.Button()
        Me.ButtonCancel = control
        control.SkinID = "CancelButton"
        control.ApplyStyleSheetSkin(Me.Page)
        control.ID = "ButtonCancel"
        control.Text = "Cancel"
        control.CommandName = "Cancel"
        control.AvailableInDemoMode = True
        Return control
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControlTree(ByVal __ctrl As interface_gamehosting_usercontrols_editmodaddline_ascx)
        Dim parser As System.Web.UI.IParserAccessor = __ctrl
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "<table class=""Table GridEditItem"" cellpadding=""0"" cellspacing=""0"" border=""0"">" & vbCrLf & "    <tr>" & vbCrLf & "        <td class=""TCAdmin_VerticalSpacer"" colspan=""2"">" & vbCrLf & "        </td>" & vbCrLf & "    </tr>" & vbCrLf & "    <tr>" & vbCrLf & "        <td class=""FieldName"">" & vbCrLf & "            "))
        Dim labelOperatingSystemControl As Global.TCAdmin.SDK.Web.UI.Label = Me.__BuildControlLabelOperatingSystem()
        parser.AddParsedSubObject(labelOperatingSystemControl)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        </td>" & vbCrLf & "        <td class=""FieldValue"">" & vbCrLf & "            "))
        Dim dropDownOperatingSystemControl As Global.TCAdmin.SDK.Web.UI.DropDownList = Me.__BuildControlDropDownOperatingSystem()
        parser.AddParsedSubObject(dropDownOperatingSystemControl)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        </td>" & vbCrLf & "    </tr>" & vbCrLf & "    <tr>" & vbCrLf & "        <td class=""FieldName"">" & vbCrLf & "            "))
        Dim labelEventControl As Global.TCAdmin.SDK.Web.UI.Label = Me.__BuildControlLabelEvent()
        parser.AddParsedSubObject(labelEventControl)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        </td>" & vbCrLf & "        <td class=""FieldValue"">" & vbCrLf & "            "))
        Dim dropDownListEventControl As Global.TCAdmin.SDK.Web.UI.DropDownList = Me.__BuildControlDropDownListEvent()
        parser.AddParsedSubObject(dropDownListEventControl)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        </td>" & vbCrLf & "    </tr>" & vbCrLf & "    <tr>" & vbCrLf & "        <td class=""FieldName"">"))
        Dim labelFileControl As Global.TCAdmin.SDK.Web.UI.Label = Me.__BuildControlLabelFile()
        parser.AddParsedSubObject(labelFileControl)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl("</td>" & vbCrLf & "        <td class=""FieldValue"">"))
        Dim textBoxFileControl As Global.TCAdmin.SDK.Web.UI.TextBox = Me.__BuildControlTextBoxFile()
        parser.AddParsedSubObject(textBoxFileControl)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl("</td>" & vbCrLf & "    </tr>" & vbCrLf & "    <tr>" & vbCrLf & "        <td class=""FieldName"">"))
        Dim labelPositionControl As Global.TCAdmin.SDK.Web.UI.Label = Me.__BuildControlLabelPosition()
        parser.AddParsedSubObject(labelPositionControl)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl("</td>" & vbCrLf & "        <td class=""FieldValue"">"))
        Dim dropDownListPositionControl As Global.TCAdmin.SDK.Web.UI.DropDownList = Me.__BuildControlDropDownListPosition()
        parser.AddParsedSubObject(dropDownListPositionControl)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl("</td>" & vbCrLf & "    </tr>" & vbCrLf & "    <tr>" & vbCrLf & "        <td class=""FieldName"">"))
        Dim labelFindLineControl As Global.TCAdmin.SDK.Web.UI.Label = Me.__BuildControlLabelFindLine()
        parser.AddParsedSubObject(labelFindLineControl)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl("</td>" & vbCrLf & "        <td class=""FieldValue"">"))
        Dim textBoxFindLineControl As Global.TCAdmin.SDK.Web.UI.TextBox = Me.__BuildControlTextBoxFindLine()
        parser.AddParsedSubObject(textBoxFindLineControl)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        "))
        Dim checkBoxRegExControl As Global.TCAdmin.SDK.Web.UI.CheckBox = Me.__BuildControlCheckBoxRegEx()
        parser.AddParsedSubObject(checkBoxRegExControl)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        </td>" & vbCrLf & "    </tr>" & vbCrLf & "    <tr>" & vbCrLf & "        <td class=""FieldName"">"))
        Dim labelAddLineControl As Global.TCAdmin.SDK.Web.UI.Label = Me.__BuildControlLabelAddLine()
        parser.AddParsedSubObject(labelAddLineControl)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl("</td>" & vbCrLf & "        <td class=""FieldValue"">"))
        Dim textBoxAddLineControl As Global.TCAdmin.SDK.Web.UI.TextBox = Me.__BuildControlTextBoxAddLine()
        parser.AddParsedSubObject(textBoxAddLineControl)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        </td>" & vbCrLf & "    </tr>" & vbCrLf & "    <tr>" & vbCrLf & "        <td class=""FieldName""></td>" & vbCrLf & "        <td class=""FieldValue"">"))
        Dim checkBoxSkipIfExistsControl As Global.TCAdmin.SDK.Web.UI.CheckBox = Me.__BuildControlCheckBoxSkipIfExists()
        parser.AddParsedSubObject(checkBoxSkipIfExistsControl)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl("</td>" & vbCrLf & "    </tr>" & vbCrLf & "    <tr>" & vbCrLf & "        <td class=""FieldName""></td>" & vbCrLf & "        <td class=""FieldValue"">"))
        Dim checkBoxErrorControl As Global.TCAdmin.SDK.Web.UI.CheckBox = Me.__BuildControlCheckBoxError()
        parser.AddParsedSubObject(checkBoxErrorControl)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl("</td>" & vbCrLf & "    </tr>" & vbCrLf & "    <tr>" & vbCrLf & "        <td colspan=""2"" class=""Centered"">" & vbCrLf & "            "))
        Dim buttonApplyControl As Global.TCAdmin.SDK.Web.UI.Button = Me.__BuildControlButtonApply()
        parser.AddParsedSubObject(buttonApplyControl)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "            "))
        Dim buttonDeleteControl As Global.TCAdmin.SDK.Web.UI.Button = Me.__BuildControlButtonDelete()
        parser.AddParsedSubObject(buttonDeleteControl)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "            "))
        Dim buttonCancelControl As Global.TCAdmin.SDK.Web.UI.Button = Me.__BuildControlButtonCancel()
        parser.AddParsedSubObject(buttonCancelControl)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "         </td>" & vbCrLf & "    </tr>" & vbCrLf & "    <tr>" & vbCrLf & "        <td class=""TCAdmin_VerticalSpacer"" colspan=""2"">" & vbCrLf & "        </td>" & vbCrLf & "    </tr>" & vbCrLf & "</table>"))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize()
        Me.SetStringResourcePointer(__stringResource, 0)
        Me.__BuildControlTree(Me)
    End Sub
End Class
End Namespace
