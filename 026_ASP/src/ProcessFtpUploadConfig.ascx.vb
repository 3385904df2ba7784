' Builds the settings form for an FTP upload step: a source drop-down, a custom-file row that
' starts hidden, fields for server, user, password and path, and a delete-after-upload check box.
' The constructor reads the string resource once per process. FrameworkInitialize then calls
' __BuildControlTree, which creates each child through its own builder and appends it between
' literal HTML fragments. Each builder for a named control stores that control in the member of
' the same name, so other code of the class can reach it. The output is bare tr rows with no
' enclosing table element, so the control must be placed inside a host table to render as a form.
Namespace ASP
    <System.Runtime.CompilerServices.CompilerGlobalScope()>
    Public Class interface_base_usercontrols_processftpuploadconfig_ascx
        Inherits Global.Web.Base.ProcessFtpUploadConfig

        ''' <summary>
        ''' Shared by all instances of this control. It is set only after the first constructor has
        ''' read the string resource, so later instances skip the read.
        ''' </summary>
        Private Shared __initialized As Boolean
        ''' <summary>
        ''' Holds the resource read by the first instance. FrameworkInitialize passes this one
        ''' shared object to SetStringResourcePointer on every instance.
        ''' </summary>
        Private Shared __stringResource As Object

        <DebuggerNonUserCode()>
        Public Sub New()
            ' URLs inside the control that are written relative to it resolve against this
            ' app-relative location.
            Me.AppRelativeVirtualPath = "~/Interface/Base/UserControls/ProcessFtpUploadConfig.ascx"
            ' The flag is set only after ReadStringResource returns. If the read throws, the flag
            ' stays False and the next instance tries again.
            If Not __initialized Then
                __stringResource = Me.ReadStringResource()
                __initialized = True
            End If
        End Sub

        ''' <summary>
        ''' CType throws InvalidCastException if the configured profile object is not a
        ''' DefaultProfile.
        ''' </summary>
        Protected ReadOnly Property Profile As System.Web.Profile.DefaultProfile
            Get
                Return CType(Me.Context.Profile, System.Web.Profile.DefaultProfile)
            End Get
        End Property

        ''' <summary>
        ''' Returning False turns off the automatic by-name wiring of handlers such as Page_Load, so
        ''' any handler has to be attached explicitly.
        ''' </summary>
        Protected Overrides ReadOnly Property SupportAutoEvents As Boolean
            Get
                Return False
            End Get
        End Property

        ''' <summary>
        ''' Gives typed access to the running application object. It throws InvalidCastException if
        ''' that object is not a global_asax.
        ''' </summary>
        Protected ReadOnly Property ApplicationInstance As global_asax
            Get
                Return CType(Me.Context.ApplicationInstance, global_asax)
            End Get
        End Property

        <DebuggerNonUserCode()>
        Private Function __BuildControlLabelUserControls() As Global.TCAdmin.SDK.Web.UI.Label
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
            LabelUserControls = ctrl
            ' SkinID must be set before ApplyStyleSheetSkin so that the named skin is applied
            ' first. The properties assigned afterwards, such as Text, then override the skin's
            ' values.
            ctrl.SkinID = "Label"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "LabelUserControls"
            ' With view state off, the caption starts again as "File Source:" on every request,
            ' and a change made in code lasts only for the response that makes it.
            ctrl.EnableViewState = False
            ctrl.Text = "File Source:"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control3() As System.Web.UI.WebControls.ListItem
            Dim item As New System.Web.UI.WebControls.ListItem()
            ' The value is the string "0", not a number; SelectedValue returns this string when
            ' the previous-actions source is picked.
            item.Value = "0"
            item.Text = "Files created by previous actions"
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control4() As System.Web.UI.WebControls.ListItem
            Dim item As New System.Web.UI.WebControls.ListItem()
            ' The string "1" identifies the custom-file choice in SelectedValue.
            item.Value = "1"
            item.Text = "Custom file"
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control2(ByVal __ctrl As System.Web.UI.WebControls.ListItemCollection)
            ' Items are added in this order, so "Files created by previous actions" is at index 0.
            ' A drop-down with nothing selected shows and posts its first item, so that item is
            ' the default.
            Dim firstItem As System.Web.UI.WebControls.ListItem = __BuildControl__control3()
            __ctrl.Add(firstItem)
            Dim secondItem As System.Web.UI.WebControls.ListItem = __BuildControl__control4()
            __ctrl.Add(secondItem)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControlDropDownListSource() As Global.TCAdmin.SDK.Web.UI.DropDownList
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.DropDownList()
            DropDownListSource = ctrl
            ctrl.SkinID = "DropDownList"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "DropDownListSource"
            ' Each change of selection submits the form immediately, so the server learns the
            ' chosen source before the rest of the form is filled in.
            ctrl.AutoPostBack = True
            __BuildControl__control2(ctrl.Items)
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlLabelCustomFiles() As Global.TCAdmin.SDK.Web.UI.Label
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
            LabelCustomFiles = ctrl
            ctrl.SkinID = "Label"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "LabelCustomFiles"
            ctrl.EnableViewState = False
            ctrl.Text = "File to Upload:"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control6() As System.Web.UI.HtmlControls.HtmlTableCell
            ' This server-side td gets the same FieldName class as the literal name cells in the
            ' other rows, so every row lines up under one style.
            Dim cell As New System.Web.UI.HtmlControls.HtmlTableCell("td")
            ' The attribute is written through IAttributeAccessor, so it renders as a raw class
            ' attribute on the td.
            CType(cell, System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldName")
            Dim label As Global.TCAdmin.SDK.Web.UI.Label = __BuildControlLabelCustomFiles()
            Dim parser As System.Web.UI.IParserAccessor = cell
            ' The label becomes a child of the cell, so it renders inside the td rather than
            ' beside it.
            parser.AddParsedSubObject(label)
            Return cell
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlTextBoxCustomFiles() As Global.TCAdmin.SDK.Web.UI.TextBox
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.TextBox()
            TextBoxCustomFiles = ctrl
            ctrl.SkinID = "TextBox"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "TextBoxCustomFiles"
            ' The single-file rule is only stated in the tooltip; nothing in this control checks
            ' the path that is entered.
            ctrl.ToolTip = "Specify the full path to file to upload. Currently a single file is supported. To upload multiple files compress them first with the Compress Files action."
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control7() As System.Web.UI.HtmlControls.HtmlTableCell
            Dim cell As New System.Web.UI.HtmlControls.HtmlTableCell("td")
            CType(cell, System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldValue")
            Dim textBox As Global.TCAdmin.SDK.Web.UI.TextBox = __BuildControlTextBoxCustomFiles()
            Dim parser As System.Web.UI.IParserAccessor = cell
            parser.AddParsedSubObject(textBox)
            Return cell
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control5(ByVal __ctrl As System.Web.UI.HtmlControls.HtmlTableCellCollection)
            ' The name cell is added before the value cell so that, as in the literal rows, the
            ' caption sits to the left of the input.
            Dim nameCell As System.Web.UI.HtmlControls.HtmlTableCell = __BuildControl__control6()
            __ctrl.Add(nameCell)
            Dim valueCell As System.Web.UI.HtmlControls.HtmlTableCell = __BuildControl__control7()
            __ctrl.Add(valueCell)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControlTRSpecificFiles() As System.Web.UI.HtmlControls.HtmlTableRow
            Dim row As New System.Web.UI.HtmlControls.HtmlTableRow()
            TRSpecificFiles = row
            row.ID = "TRSpecificFiles"
            ' An invisible server control renders nothing at all, including its tr tags, so this
            ' row is absent from the HTML until code sets Visible to True.
            row.Visible = False
            __BuildControl__control5(row.Cells)
            Return row
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlLabelFtpServer() As Global.TCAdmin.SDK.Web.UI.Label
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
            LabelFtpServer = ctrl
            ctrl.SkinID = "Label"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "LabelFtpServer"
            ctrl.EnableViewState = False
            ctrl.Text = "FTP Server:"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlTextBoxFtpServer() As Global.TCAdmin.SDK.Web.UI.TextBox
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.TextBox()
            TextBoxFtpServer = ctrl
            ctrl.SkinID = "TextBox"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "TextBoxFtpServer"
            ' Host and an optional port share one field in the form server:port. Nothing in this
            ' control splits or validates the value.
            ctrl.ToolTip = "Specify the FTP server's IP o hostname. Specify a custom port like this: server:port"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlLabelFtpUser() As Global.TCAdmin.SDK.Web.UI.Label
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
            LabelFtpUser = ctrl
            ctrl.SkinID = "Label"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "LabelFtpUser"
            ctrl.EnableViewState = False
            ctrl.Text = "FTP User:"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlTextBoxFtpUser() As Global.TCAdmin.SDK.Web.UI.TextBox
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.TextBox()
            TextBoxFtpUser = ctrl
            ctrl.SkinID = "TextBox"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "TextBoxFtpUser"
            ctrl.ToolTip = "Specify the ftp login."
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlLabelFtpPassword() As Global.TCAdmin.SDK.Web.UI.Label
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
            LabelFtpPassword = ctrl
            ctrl.SkinID = "Label"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "LabelFtpPassword"
            ctrl.EnableViewState = False
            ctrl.Text = "FTP Password:"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlTextBoxFtpPassword() As Global.TCAdmin.SDK.Web.UI.TextBox
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.TextBox()
            TextBoxFtpPassword = ctrl
            ctrl.SkinID = "TextBox"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "TextBoxFtpPassword"
            ' Password mode masks the input, and the TextBox does not write its Text back into the
            ' HTML, so the field comes back empty after a postback such as the one the source
            ' drop-down triggers.
            ctrl.TextMode = System.Web.UI.WebControls.TextBoxMode.Password
            ctrl.ToolTip = "Specify the ftp password."
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlLabelFtpPath() As Global.TCAdmin.SDK.Web.UI.Label
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
            LabelFtpPath = ctrl
            ctrl.SkinID = "Label"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "LabelFtpPath"
            ctrl.EnableViewState = False
            ctrl.Text = "FTP Path:"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlTextBoxFtpPath() As Global.TCAdmin.SDK.Web.UI.TextBox
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.TextBox()
            TextBoxFtpPath = ctrl
            ctrl.SkinID = "TextBox"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "TextBoxFtpPath"
            ctrl.ToolTip = "Specify the ftp upload path."
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlCheckBoxDeleteFiles() As Global.TCAdmin.SDK.Web.UI.CheckBox
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.CheckBox()
            CheckBoxDeleteFiles = ctrl
            ctrl.SkinID = "CheckBox"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "CheckBoxDeleteFiles"
            ' Unlike the labels, this control keeps view state. Together with the posted form
            ' data, view state lets the checked state carry across postbacks.
            ctrl.Text = "Delete file after uploading"
            ctrl.ToolTip = "Specify if you want to delete the file after it has been uploaded."
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControlTree(ByVal __ctrl As interface_base_usercontrols_processftpuploadconfig_ascx)
            ' The children are appended in document order. This order is the source row, the
            ' TRSpecificFiles row, then one label and input pair each for server, user, password
            ' and path, and finally the check box. Indexes in Controls follow this sequence.
            Dim userControlsLabel, ftpPathLabel As Global.TCAdmin.SDK.Web.UI.Label
            Dim ftpPathBox As Global.TCAdmin.SDK.Web.UI.TextBox
            Dim deleteFilesBox As Global.TCAdmin.SDK.Web.UI.CheckBox
            Dim sourceList As Global.TCAdmin.SDK.Web.UI.DropDownList
            Dim specificFilesRow As System.Web.UI.HtmlControls.HtmlTableRow
            Dim ftpServerLabel As Global.TCAdmin.SDK.Web.UI.Label
            Dim ftpServerBox As Global.TCAdmin.SDK.Web.UI.TextBox
            Dim ftpUserLabel As Global.TCAdmin.SDK.Web.UI.Label
            Dim ftpUserBox As Global.TCAdmin.SDK.Web.UI.TextBox
            Dim ftpPasswordLabel As Global.TCAdmin.SDK.Web.UI.Label
            Dim ftpPasswordBox As Global.TCAdmin.SDK.Web.UI.TextBox
            Dim parser As System.Web.UI.IParserAccessor = __ctrl
            ' This literal opens a row and its name cell, and the next literal closes them. Each
            ' literal must stay matched to the controls placed between them, or the table markup
            ' breaks.
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "<tr>" & vbCrLf & "    <td class=""FieldName"">"))
            userControlsLabel = __BuildControlLabelUserControls()
            parser.AddParsedSubObject(userControlsLabel)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl("</td>" & vbCrLf & "    <td class=""FieldValue"">"))
            sourceList = __BuildControlDropDownListSource()
            parser.AddParsedSubObject(sourceList)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl("</td>" & vbCrLf & "</tr>" & vbCrLf))
            ' The custom-file row sits between the source row and the server row, so when it is
            ' shown it appears directly under the source choice.
            specificFilesRow = __BuildControlTRSpecificFiles()
            parser.AddParsedSubObject(specificFilesRow)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "<tr>" & vbCrLf & "    <td class=""FieldName"">"))
            ftpServerLabel = __BuildControlLabelFtpServer()
            parser.AddParsedSubObject(ftpServerLabel)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl("</td>" & vbCrLf & "    <td class=""FieldValue"">" & vbCrLf & "        "))
            ftpServerBox = __BuildControlTextBoxFtpServer()
            parser.AddParsedSubObject(ftpServerBox)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    </td>" & vbCrLf & "</tr>" & vbCrLf & "<tr>" & vbCrLf & "    <td class=""FieldName"">"))
            ftpUserLabel = __BuildControlLabelFtpUser()
            parser.AddParsedSubObject(ftpUserLabel)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl("</td>" & vbCrLf & "    <td class=""FieldValue"">" & vbCrLf & "        "))
            ftpUserBox = __BuildControlTextBoxFtpUser()
            parser.AddParsedSubObject(ftpUserBox)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    </td>" & vbCrLf & "</tr>" & vbCrLf & "<tr>" & vbCrLf & "    <td class=""FieldName"">"))
            ftpPasswordLabel = __BuildControlLabelFtpPassword()
            parser.AddParsedSubObject(ftpPasswordLabel)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl("</td>" & vbCrLf & "    <td class=""FieldValue"">" & vbCrLf & "        "))
            ftpPasswordBox = __BuildControlTextBoxFtpPassword()
            parser.AddParsedSubObject(ftpPasswordBox)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    </td>" & vbCrLf & "</tr>" & vbCrLf & "<tr>" & vbCrLf & "    <td class=""FieldName"">"))
            ftpPathLabel = __BuildControlLabelFtpPath()
            parser.AddParsedSubObject(ftpPathLabel)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl("</td>" & vbCrLf & "    <td class=""FieldValue"">" & vbCrLf & "        "))
            ftpPathBox = __BuildControlTextBoxFtpPath()
            parser.AddParsedSubObject(ftpPathBox)
            ' The name cell of the last row is left empty because the check box carries its own
            ' caption through Text.
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    </td>" & vbCrLf & "</tr>" & vbCrLf & "<tr>" & vbCrLf & "    <td class=""FieldName""></td>" & vbCrLf & "    <td class=""FieldValue"">"))
            deleteFilesBox = __BuildControlCheckBoxDeleteFiles()
            parser.AddParsedSubObject(deleteFilesBox)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl("</td>" & vbCrLf & "</tr>"))
        End Sub

        <DebuggerNonUserCode()>
        Protected Overrides Sub FrameworkInitialize()
            ' The base initialization runs first. The shared resource is then attached to this
            ' instance, and only after that is the per-instance control tree built.
            MyBase.FrameworkInitialize()
            Me.SetStringResourcePointer(__stringResource, 0)
            __BuildControlTree(Me)
        End Sub
    End Class
End Namespace
