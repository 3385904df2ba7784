Namespace ASP

    <Global.System.Runtime.CompilerServices.CompilerGlobalScope()>
    Partial Public Class interface_gamehosting_usercontrols_grid_teamspeakuseredit_ascx
        Inherits Global.Web.GameHosting.TeamSpeakUserEdit

        Private Shared __initialized As Boolean

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Public Sub New()
            MyBase.New()
            Me.AppRelativeVirtualPath = "~/Interface/GameHosting/UserControls/Grid/TeamSpeakUserEdit.ascx"
            If Not __initialized Then
                __initialized = True
            End If
        End Sub

        '''<summary>
        '''Profile property.
        '''</summary>
        Protected ReadOnly Property Profile() As Global.System.Web.Profile.DefaultProfile
            Get
                Return CType(Me.Context.Profile, Global.System.Web.Profile.DefaultProfile)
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
        Protected ReadOnly Property ApplicationInstance() As global_asax
            Get
                Return CType(Me.Context.ApplicationInstance, global_asax)
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLabelId() As Global.TCAdmin.SDK.Web.UI.Label
            Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Label = New Global.TCAdmin.SDK.Web.UI.Label()
            Me.LabelId = __ctrl
            __ctrl.SkinID = "Label"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "LabelId"
            __ctrl.EnableViewState = False
            __ctrl.Text = "Id:"
            Return __ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLabelIdDisplay() As Global.TCAdmin.SDK.Web.UI.Label
            Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Label = New Global.TCAdmin.SDK.Web.UI.Label()
            Me.LabelIdDisplay = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "LabelIdDisplay"
            Return __ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control3() As Global.System.Web.UI.HtmlControls.HtmlTableCell
            Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
            CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldName")
            Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl
            __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        "))
            Return __ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlCheckBoxAdmin() As Global.TCAdmin.SDK.Web.UI.CheckBox
            Dim __ctrl As Global.TCAdmin.SDK.Web.UI.CheckBox = New Global.TCAdmin.SDK.Web.UI.CheckBox()
            Me.CheckBoxAdmin = __ctrl
            __ctrl.SkinID = "CheckBox"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "CheckBoxAdmin"
            __ctrl.Text = "Server Admin"
            Return __ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control4() As Global.System.Web.UI.HtmlControls.HtmlTableCell
            Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
            CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldValue")
            Dim __ctrl1 As Global.TCAdmin.SDK.Web.UI.CheckBox
            Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl
            __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "            "))
            __ctrl1 = Me.__BuildControlCheckBoxAdmin()
            __parser.AddParsedSubObject(__ctrl1)
            Return __ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control2(ByVal __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCellCollection)
            Dim __ctrl1 As Global.System.Web.UI.HtmlControls.HtmlTableCell = Me.__BuildControl__control3()
            __ctrl.Add(__ctrl1)
            Dim __ctrl2 As Global.System.Web.UI.HtmlControls.HtmlTableCell = Me.__BuildControl__control4()
            __ctrl.Add(__ctrl2)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlTRAdmin() As Global.System.Web.UI.HtmlControls.HtmlTableRow
            Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableRow = New Global.System.Web.UI.HtmlControls.HtmlTableRow()
            Me.TRAdmin = __ctrl
            __ctrl.ID = "TRAdmin"
            Me.__BuildControl__control2(__ctrl.Cells)
            Return __ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLabelUserName() As Global.TCAdmin.SDK.Web.UI.Label
            Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Label = New Global.TCAdmin.SDK.Web.UI.Label()
            Me.LabelUserName = __ctrl
            __ctrl.SkinID = "Label"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "LabelUserName"
            __ctrl.EnableViewState = False
            __ctrl.Text = "Name:"
            Return __ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlTextBoxUserName() As Global.TCAdmin.SDK.Web.UI.TextBoxLabel
            Dim __ctrl As Global.TCAdmin.SDK.Web.UI.TextBoxLabel = New Global.TCAdmin.SDK.Web.UI.TextBoxLabel()
            Me.TextBoxUserName = __ctrl
            __ctrl.ID = "TextBoxUserName"
            __ctrl.LabelSkinID = "Label"
            __ctrl.TextBoxSkinID = "TextBox"
            Return __ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLabelPassword() As Global.TCAdmin.SDK.Web.UI.Label
            Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Label = New Global.TCAdmin.SDK.Web.UI.Label()
            Me.LabelPassword = __ctrl
            __ctrl.SkinID = "Label"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "LabelPassword"
            __ctrl.EnableViewState = False
            __ctrl.Text = "Password:"
            Return __ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control6() As Global.System.Web.UI.HtmlControls.HtmlTableCell
            Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
            CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldName")
            Dim __ctrl1 As Global.TCAdmin.SDK.Web.UI.Label = Me.__BuildControlLabelPassword()
            Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl
            __parser.AddParsedSubObject(__ctrl1)
            Return __ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlTextBoxPassword() As Global.TCAdmin.SDK.Web.UI.TextBox
            Dim __ctrl As Global.TCAdmin.SDK.Web.UI.TextBox = New Global.TCAdmin.SDK.Web.UI.TextBox()
            Me.TextBoxPassword = __ctrl
            __ctrl.SkinID = "TextBox"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "TextBoxPassword"
            __ctrl.TextMode = Global.System.Web.UI.WebControls.TextBoxMode.Password
            Return __ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control7() As Global.System.Web.UI.HtmlControls.HtmlTableCell
            Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
            CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldValue")
            Dim __ctrl1 As Global.TCAdmin.SDK.Web.UI.TextBox = Me.__BuildControlTextBoxPassword()
            Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl
            __parser.AddParsedSubObject(__ctrl1)
            Return __ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control5(ByVal __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCellCollection)
            Dim __ctrl1 As Global.System.Web.UI.HtmlControls.HtmlTableCell = Me.__BuildControl__control6()
            __ctrl.Add(__ctrl1)
            Dim __ctrl2 As Global.System.Web.UI.HtmlControls.HtmlTableCell = Me.__BuildControl__control7()
            __ctrl.Add(__ctrl2)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlTRPassword() As Global.System.Web.UI.HtmlControls.HtmlTableRow
            Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableRow = New Global.System.Web.UI.HtmlControls.HtmlTableRow()
            Me.TRPassword = __ctrl
            __ctrl.ID = "TRPassword"
            Me.__BuildControl__control5(__ctrl.Cells)
            Return __ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLabelDescription() As Global.TCAdmin.SDK.Web.UI.Label
            Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Label = New Global.TCAdmin.SDK.Web.UI.Label()
            Me.LabelDescription = __ctrl
            __ctrl.SkinID = "Label"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "LabelDescription"
            __ctrl.EnableViewState = False
            __ctrl.Text = "Description:"
            Return __ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control9() As Global.System.Web.UI.HtmlControls.HtmlTableCell
            Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
            CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldName")
            Dim __ctrl1 As Global.TCAdmin.SDK.Web.UI.Label = Me.__BuildControlLabelDescription()
            Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl
            __parser.AddParsedSubObject(__ctrl1)
            Return __ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlTextBoxDescription() As Global.TCAdmin.SDK.Web.UI.TextBox
            Dim __ctrl As Global.TCAdmin.SDK.Web.UI.TextBox = New Global.TCAdmin.SDK.Web.UI.TextBox()
            Me.TextBoxDescription = __ctrl
            __ctrl.SkinID = "TextBox"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "TextBoxDescription"
            Return __ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control10() As Global.System.Web.UI.HtmlControls.HtmlTableCell
            Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
            CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldValue")
            Dim __ctrl1 As Global.TCAdmin.SDK.Web.UI.TextBox = Me.__BuildControlTextBoxDescription()
            Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl
            __parser.AddParsedSubObject(__ctrl1)
            Return __ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control8(ByVal __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCellCollection)
            Dim __ctrl1 As Global.System.Web.UI.HtmlControls.HtmlTableCell = Me.__BuildControl__control9()
            __ctrl.Add(__ctrl1)
            Dim __ctrl2 As Global.System.Web.UI.HtmlControls.HtmlTableCell = Me.__BuildControl__control10()
            __ctrl.Add(__ctrl2)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlTRDescription() As Global.System.Web.UI.HtmlControls.HtmlTableRow
            Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableRow = New Global.System.Web.UI.HtmlControls.HtmlTableRow()
            Me.TRDescription = __ctrl
            __ctrl.ID = "TRDescription"
            Me.__BuildControl__control8(__ctrl.Cells)
            Return __ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlButtonSave() As Global.TCAdmin.SDK.Web.UI.Button
            Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Button = New Global.TCAdmin.SDK.Web.UI.Button()
            Me.ButtonSave = __ctrl
            __ctrl.SkinID = "SaveButton"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "ButtonSave"
            __ctrl.Text = "Save"
            __ctrl.CommandName = "Update"
            Return __ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlButtonDelete() As Global.TCAdmin.SDK.Web.UI.Button
            Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Button = New Global.TCAdmin.SDK.Web.UI.Button()
            Me.ButtonDelete = __ctrl
            __ctrl.SkinID = "DeleteButton"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "ButtonDelete"
            __ctrl.Text = "Delete"
            __ctrl.CommandName = "Delete"
            Return __ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlButtonCancel() As Global.TCAdmin.SDK.Web.UI.Button
            Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Button = New Global.TCAdmin.SDK.Web.UI.Button()
            Me.ButtonCancel = __ctrl
            __ctrl.SkinID = "CancelButton"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "ButtonCancel"
            __ctrl.Text = "Cancel"
            __ctrl.CommandName = "Cancel"
            Return __ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControlTree(ByVal __ctrl As interface_gamehosting_usercontrols_grid_teamspeakuseredit_ascx)
            Dim labelIdControl As Global.TCAdmin.SDK.Web.UI.Label
            Dim buttonCancelControl As Global.TCAdmin.SDK.Web.UI.Button
            Dim labelIdDisplayControl As Global.TCAdmin.SDK.Web.UI.Label
            Dim rowAdmin As Global.System.Web.UI.HtmlControls.HtmlTableRow
            Dim labelUserNameControl As Global.TCAdmin.SDK.Web.UI.Label
            Dim textBoxUserNameControl As Global.TCAdmin.SDK.Web.UI.TextBoxLabel
            Dim rowPassword, rowDescription As Global.System.Web.UI.HtmlControls.HtmlTableRow
            Dim buttonSaveControl, buttonDeleteControl As Global.TCAdmin.SDK.Web.UI.Button
            Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl
            __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "<table class=""Table GridEditItem"" cellpadding=""0"" cellspacing=""0"" border=""0"">" & vbCrLf & "    <tr>" & vbCrLf & "        <td class=""FieldName"">"))
            labelIdControl = Me.__BuildControlLabelId()
            __parser.AddParsedSubObject(labelIdControl)
            __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("</td>" & vbCrLf & "        <td class=""FieldValue"">"))
            labelIdDisplayControl = Me.__BuildControlLabelIdDisplay()
            __parser.AddParsedSubObject(labelIdDisplayControl)
            __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("</td>" & vbCrLf & "    </tr>" & vbCrLf & "    "))
            rowAdmin = Me.__BuildControlTRAdmin()
            __parser.AddParsedSubObject(rowAdmin)
            __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "    <tr>" & vbCrLf & "        <td class=""FieldName"">"))
            labelUserNameControl = Me.__BuildControlLabelUserName()
            __parser.AddParsedSubObject(labelUserNameControl)
            __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("</td>" & vbCrLf & "        <td class=""FieldValue"">"))
            textBoxUserNameControl = Me.__BuildControlTextBoxUserName()
            __parser.AddParsedSubObject(textBoxUserNameControl)
            __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("</td>" & vbCrLf & "    </tr>" & vbCrLf & "    "))
            rowPassword = Me.__BuildControlTRPassword()
            __parser.AddParsedSubObject(rowPassword)
            __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("  " & vbCrLf & "    "))
            rowDescription = Me.__BuildControlTRDescription()
            __parser.AddParsedSubObject(rowDescription)
            __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "    <tr>" & vbCrLf & "        <td colspan=""2"" class=""Centered"">" & vbCrLf & "            "))
            buttonSaveControl = Me.__BuildControlButtonSave()
            __parser.AddParsedSubObject(buttonSaveControl)
            __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "            "))
            buttonDeleteControl = Me.__BuildControlButtonDelete()
            __parser.AddParsedSubObject(buttonDeleteControl)
            __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "            "))
            buttonCancelControl = Me.__BuildControlButtonCancel()
            __parser.AddParsedSubObject(buttonCancelControl)
            __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "            </td>" & vbCrLf & "    </tr>" & vbCrLf & "</table>"))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Protected Overrides Sub FrameworkInitialize()
            MyBase.FrameworkInitialize()
            Me.__BuildControlTree(Me)
        End Sub
    End Class
End Namespace
