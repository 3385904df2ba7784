Namespace ASP
    Public Class interface_base_usercontrols_processcompressconfig_ascx
        Inherits Global.Web.Base.ProcessCompressConfig

        Public Sub New()
            Me.AppRelativeVirtualPath = "~/Interface/Base/UserControls/ProcessCompressConfig.ascx"
        End Sub

        Protected ReadOnly Property Profile As System.Web.Profile.DefaultProfile
            Get
                Return CType(Me.Context.Profile, System.Web.Profile.DefaultProfile)
            End Get
        End Property

        Protected Overrides ReadOnly Property SupportAutoEvents As Boolean
            Get
                Return False
            End Get
        End Property

        Protected ReadOnly Property ApplicationInstance As global_asax
            Get
                Return CType(Me.Context.ApplicationInstance, global_asax)
            End Get
        End Property

        Private Function BuildControlLabelUserControls() As TCAdmin.SDK.Web.UI.Label
            Dim label As New TCAdmin.SDK.Web.UI.Label()
            LabelUserControls = label
            label.SkinID = "Label"
            label.ApplyStyleSheetSkin(Me.Page)
            label.ID = "LabelUserControls"
            label.EnableViewState = False
            label.Text = "File Source:"
            Return label
        End Function

        Private Function BuildListItemPreviousActions() As System.Web.UI.WebControls.ListItem
            Dim item As New System.Web.UI.WebControls.ListItem()
            item.Value = "0"
            item.Text = "Files created by previous actions"
            Return item
        End Function

        Private Function BuildListItemCustomFiles() As System.Web.UI.WebControls.ListItem
            Dim item As New System.Web.UI.WebControls.ListItem()
            item.Value = "1"
            item.Text = "Custom files or folder"
            Return item
        End Function

        Private Sub BuildSourceListItems(items As System.Web.UI.WebControls.ListItemCollection)
            Dim previousActionsItem As System.Web.UI.WebControls.ListItem = BuildListItemPreviousActions()
            items.Add(previousActionsItem)
            Dim customFilesItem As System.Web.UI.WebControls.ListItem = BuildListItemCustomFiles()
            items.Add(customFilesItem)
        End Sub

        Private Function BuildControlDropDownListSource() As TCAdmin.SDK.Web.UI.DropDownList
            Dim dropDownList As New TCAdmin.SDK.Web.UI.DropDownList()
            DropDownListSource = dropDownList
            dropDownList.SkinID = "DropDownList"
            dropDownList.ApplyStyleSheetSkin(Me.Page)
            dropDownList.ID = "DropDownListSource"
            dropDownList.AutoPostBack = True
            BuildSourceListItems(dropDownList.Items)
            Return dropDownList
        End Function

        Private Function BuildControlLabelCustomFiles() As TCAdmin.SDK.Web.UI.Label
            Dim label As New TCAdmin.SDK.Web.UI.Label()
            LabelCustomFiles = label
            label.SkinID = "Label"
            label.ApplyStyleSheetSkin(Me.Page)
            label.ID = "LabelCustomFiles"
            label.EnableViewState = False
            label.Text = "Files to Compress:"
            Return label
        End Function

        Private Function BuildCellCustomFilesName() As System.Web.UI.HtmlControls.HtmlTableCell
            Dim cell As New System.Web.UI.HtmlControls.HtmlTableCell("td")
            CType(cell, System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldName")
            Dim label As TCAdmin.SDK.Web.UI.Label = BuildControlLabelCustomFiles()
            Dim parser As System.Web.UI.IParserAccessor = cell
            parser.AddParsedSubObject(label)
            Return cell
        End Function

        Private Function BuildControlTextBoxCustomFiles() As TCAdmin.SDK.Web.UI.TextBox
            Dim textBox As New TCAdmin.SDK.Web.UI.TextBox()
            TextBoxCustomFiles = textBox
            textBox.SkinID = "TextBox"
            textBox.ApplyStyleSheetSkin(Me.Page)
            textBox.ID = "TextBoxCustomFiles"
            textBox.ToolTip = "Specify the full path to files or a folder to compress. Wildcards are supported.Examples:<br />C:\Files\*.cfg<br />C:\Files"
            Return textBox
        End Function

        Private Function BuildCellCustomFilesValue() As System.Web.UI.HtmlControls.HtmlTableCell
            Dim cell As New System.Web.UI.HtmlControls.HtmlTableCell("td")
            CType(cell, System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldValue")
            Dim textBox As TCAdmin.SDK.Web.UI.TextBox = BuildControlTextBoxCustomFiles()
            Dim parser As System.Web.UI.IParserAccessor = cell
            parser.AddParsedSubObject(textBox)
            Return cell
        End Function

        Private Sub BuildSpecificFilesCells(cells As System.Web.UI.HtmlControls.HtmlTableCellCollection)
            Dim nameCell As System.Web.UI.HtmlControls.HtmlTableCell = BuildCellCustomFilesName()
            cells.Add(nameCell)
            Dim valueCell As System.Web.UI.HtmlControls.HtmlTableCell = BuildCellCustomFilesValue()
            cells.Add(valueCell)
        End Sub

        Private Function BuildControlTRSpecificFiles() As System.Web.UI.HtmlControls.HtmlTableRow
            Dim row As New System.Web.UI.HtmlControls.HtmlTableRow()
            TRSpecificFiles = row
            row.ID = "TRSpecificFiles"
            row.Visible = False
            BuildSpecificFilesCells(row.Cells)
            Return row
        End Function

        Private Function BuildControlLabelSavePath() As TCAdmin.SDK.Web.UI.Label
            Dim label As New TCAdmin.SDK.Web.UI.Label()
            LabelSavePath = label
            label.SkinID = "Label"
            label.ApplyStyleSheetSkin(Me.Page)
            label.ID = "LabelSavePath"
            label.EnableViewState = False
            label.Text = "Save Path:"
            Return label
        End Function

        Private Function BuildControlTextBoxSavePath() As TCAdmin.SDK.Web.UI.TextBox
            Dim textBox As New TCAdmin.SDK.Web.UI.TextBox()
            TextBoxSavePath = textBox
            textBox.SkinID = "TextBox"
            textBox.ApplyStyleSheetSkin(Me.Page)
            textBox.ID = "TextBoxSavePath"
            textBox.ToolTip = "Specify the path where the compressed file will be saved. Leave blank to use the same path as the original files."
            Return textBox
        End Function

        Private Function BuildControlLabelCompressedFileName() As TCAdmin.SDK.Web.UI.Label
            Dim label As New TCAdmin.SDK.Web.UI.Label()
            LabelCompressedFileName = label
            label.SkinID = "Label"
            label.ApplyStyleSheetSkin(Me.Page)
            label.ID = "LabelCompressedFileName"
            label.EnableViewState = False
            label.Text = "Compressed Filename:"
            Return label
        End Function

        Private Function BuildControlTextBoxCompressedFileName() As TCAdmin.SDK.Web.UI.TextBox
            Dim textBox As New TCAdmin.SDK.Web.UI.TextBox()
            TextBoxCompressedFileName = textBox
            textBox.SkinID = "TextBox"
            textBox.ApplyStyleSheetSkin(Me.Page)
            textBox.ID = "TextBoxCompressedFileName"
            textBox.ToolTip = "Specify the compressed filename that will be created. Leave blank to autogenerate."
            Return textBox
        End Function

        Private Function BuildControlDropDownListCompressionType() As TCAdmin.SDK.Web.UI.DropDownList
            Dim dropDownList As New TCAdmin.SDK.Web.UI.DropDownList()
            DropDownListCompressionType = dropDownList
            dropDownList.SkinID = "DropDownList"
            dropDownList.ApplyStyleSheetSkin(Me.Page)
            dropDownList.ID = "DropDownListCompressionType"
            dropDownList.ToolTip = "Select the compression method."
            Return dropDownList
        End Function

        Private Function BuildControlLabelPassword() As TCAdmin.SDK.Web.UI.Label
            Dim label As New TCAdmin.SDK.Web.UI.Label()
            LabelPassword = label
            label.SkinID = "Label"
            label.ApplyStyleSheetSkin(Me.Page)
            label.ID = "LabelPassword"
            label.EnableViewState = False
            label.Text = "Password:"
            Return label
        End Function

        Private Function BuildControlTextBoxPassword() As TCAdmin.SDK.Web.UI.TextBox
            Dim textBox As New TCAdmin.SDK.Web.UI.TextBox()
            TextBoxPassword = textBox
            textBox.SkinID = "TextBox"
            textBox.ApplyStyleSheetSkin(Me.Page)
            textBox.ID = "TextBoxPassword"
            textBox.TextMode = System.Web.UI.WebControls.TextBoxMode.Password
            textBox.ToolTip = "Specify the compressed file's password. Only zip files can be password protected."
            Return textBox
        End Function

        Private Function BuildControlCheckBoxDeleteOriginalFiles() As TCAdmin.SDK.Web.UI.CheckBox
            Dim checkBox As New TCAdmin.SDK.Web.UI.CheckBox()
            CheckBoxDeleteOriginalFiles = checkBox
            checkBox.SkinID = "CheckBox"
            checkBox.ApplyStyleSheetSkin(Me.Page)
            checkBox.ID = "CheckBoxDeleteOriginalFiles"
            checkBox.Text = "Delete files after compressing"
            checkBox.ToolTip = "Specify if you want to delete the files and folders after they have been compressed."
            Return checkBox
        End Function

        Private Sub BuildControlTree(ctrl As interface_base_usercontrols_processcompressconfig_ascx)
            Dim labelUserControlsCtrl As TCAdmin.SDK.Web.UI.Label
            Dim textBoxPasswordCtrl As TCAdmin.SDK.Web.UI.TextBox
            Dim checkBoxDeleteCtrl As TCAdmin.SDK.Web.UI.CheckBox
            Dim dropDownListSourceCtrl As TCAdmin.SDK.Web.UI.DropDownList
            Dim specificFilesRow As System.Web.UI.HtmlControls.HtmlTableRow
            Dim labelSavePathCtrl As TCAdmin.SDK.Web.UI.Label
            Dim textBoxSavePathCtrl As TCAdmin.SDK.Web.UI.TextBox
            Dim labelFileNameCtrl As TCAdmin.SDK.Web.UI.Label
            Dim textBoxFileNameCtrl As TCAdmin.SDK.Web.UI.TextBox
            Dim dropDownListTypeCtrl As TCAdmin.SDK.Web.UI.DropDownList
            Dim labelPasswordCtrl As TCAdmin.SDK.Web.UI.Label
            Dim parser As System.Web.UI.IParserAccessor = ctrl
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "<tr>" & vbCrLf & "    <td class=""FieldName"">"))
            labelUserControlsCtrl = BuildControlLabelUserControls()
            parser.AddParsedSubObject(labelUserControlsCtrl)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl("</td>" & vbCrLf & "    <td class=""FieldValue"">"))
            dropDownListSourceCtrl = BuildControlDropDownListSource()
            parser.AddParsedSubObject(dropDownListSourceCtrl)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl("</td>" & vbCrLf & "</tr>" & vbCrLf))
            specificFilesRow = BuildControlTRSpecificFiles()
            parser.AddParsedSubObject(specificFilesRow)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "<tr>" & vbCrLf & "    <td class=""FieldName"">"))
            labelSavePathCtrl = BuildControlLabelSavePath()
            parser.AddParsedSubObject(labelSavePathCtrl)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl("</td>" & vbCrLf & "    <td class=""FieldValue"">" & vbCrLf & "        "))
            textBoxSavePathCtrl = BuildControlTextBoxSavePath()
            parser.AddParsedSubObject(textBoxSavePathCtrl)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    </td>" & vbCrLf & "</tr>" & vbCrLf & "<tr>" & vbCrLf & "    <td class=""FieldName"">"))
            labelFileNameCtrl = BuildControlLabelCompressedFileName()
            parser.AddParsedSubObject(labelFileNameCtrl)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl("</td>" & vbCrLf & "    <td class=""FieldValue"">" & vbCrLf & "        "))
            textBoxFileNameCtrl = BuildControlTextBoxCompressedFileName()
            parser.AddParsedSubObject(textBoxFileNameCtrl)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl("&nbsp;.&nbsp;"))
            dropDownListTypeCtrl = BuildControlDropDownListCompressionType()
            parser.AddParsedSubObject(dropDownListTypeCtrl)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    </td>" & vbCrLf & "</tr>" & vbCrLf & "<tr>" & vbCrLf & "    <td class=""FieldName"">"))
            labelPasswordCtrl = BuildControlLabelPassword()
            parser.AddParsedSubObject(labelPasswordCtrl)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl("</td>" & vbCrLf & "    <td class=""FieldValue"">"))
            textBoxPasswordCtrl = BuildControlTextBoxPassword()
            parser.AddParsedSubObject(textBoxPasswordCtrl)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl("</td>" & vbCrLf & "</tr>" & vbCrLf & "<tr>" & vbCrLf & "    <td class=""FieldName""></td>" & vbCrLf & "    <td class=""FieldValue"">"))
            checkBoxDeleteCtrl = BuildControlCheckBoxDeleteOriginalFiles()
            parser.AddParsedSubObject(checkBoxDeleteCtrl)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl("</td>" & vbCrLf & "</tr>"))
        End Sub

        Protected Overrides Sub FrameworkInitialize()
            MyBase.FrameworkInitialize()
            BuildControlTree(Me)
        End Sub
    End Class
End Namespace
