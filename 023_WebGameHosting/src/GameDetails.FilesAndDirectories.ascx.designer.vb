Imports Web.GameHosting
Namespace Global.ASP
Partial Public Class interface_gamehosting_usercontrols_gamedetails_ascx
    Inherits Global.Web.GameHosting.GameDetails

    '''<summary>
    '''TextBoxRelativeResellerFiles control.
    '''</summary>
    Private Function __BuildControlTextBoxRelativeResellerFiles() As Global.TCAdmin.SDK.Web.UI.TextBox
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.TextBox
        ctrl = New Global.TCAdmin.SDK.Web.UI.TextBox
        Me.TextBoxRelativeResellerFiles = ctrl
        ctrl.SkinID = "TextBox"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "TextBoxRelativeResellerFiles"
        ctrl.AutoCompleteType = System.Web.UI.WebControls.AutoCompleteType.Disabled
        ctrl.MaxLength = 255
        ctrl.ToolTip = "The relative path to the folder that the reseller is given access to read and wr" & _
            "ite files. Leave blank to give access to the game root. For example maps."
        Return ctrl
    End Function

    '''<summary>
    '''LabelRelativeUserFiles control.
    '''</summary>
    Private Function __BuildControlLabelRelativeUserFiles() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.Label
        ctrl = New Global.TCAdmin.SDK.Web.UI.Label
        Me.LabelRelativeUserFiles = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelRelativeUserFiles"
        ctrl.EnableViewState = False
        ctrl.Text = "Relative User Files:"
        Return ctrl
    End Function

    '''<summary>
    '''TextBoxRelativeUserFiles control.
    '''</summary>
    Private Function __BuildControlTextBoxRelativeUserFiles() As Global.TCAdmin.SDK.Web.UI.TextBox
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.TextBox
        ctrl = New Global.TCAdmin.SDK.Web.UI.TextBox
        Me.TextBoxRelativeUserFiles = ctrl
        ctrl.SkinID = "TextBox"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "TextBoxRelativeUserFiles"
        ctrl.MaxLength = 255
        ctrl.ToolTip = "The relative path to the folder that the user is given access to read and write fil" & _
            "es. Leave blank to give access to the game root. For example maps."
        Return ctrl
    End Function

    '''<summary>
    '''LabelFilesFolderName control.
    '''</summary>
    Private Function __BuildControlLabelFilesFolderName() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.Label
        ctrl = New Global.TCAdmin.SDK.Web.UI.Label
        Me.LabelFilesFolderName = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelFilesFolderName"
        ctrl.EnableViewState = False
        ctrl.Text = "Files Folder Name:"
        Return ctrl
    End Function

    '''<summary>
    '''__control35 control.
    '''</summary>
    Private Function __BuildControl__control35() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell

        ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")

        ctrl.Attributes("class") = "FieldName"

        Dim parser As Global.System.Web.UI.IParserAccessor = CType(ctrl, Global.System.Web.UI.IParserAccessor)

        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                            "))


        Dim __ctrlLabelFilesFolderName As Global.TCAdmin.SDK.Web.UI.Label = Me.__BuildControlLabelFilesFolderName()

        parser.AddParsedSubObject(__ctrlLabelFilesFolderName)

        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                        "))

        Return ctrl
    End Function

    '''<summary>
    '''TextBoxFilesFolderName control.
    '''</summary>
    Private Function __BuildControlTextBoxFilesFolderName() As Global.TCAdmin.SDK.Web.UI.TextBox
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.TextBox
        ctrl = New Global.TCAdmin.SDK.Web.UI.TextBox
        Me.TextBoxFilesFolderName = ctrl
        ctrl.SkinID = "TextBox"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "TextBoxFilesFolderName"
        ctrl.MaxLength = 255
        ctrl.ToolTip = "The name of the folder or zip/rar that contains the game files used for auto setup" & _
            ". This file or folder should be located in the server's 'Game Files Path' folder" & _
            ". If the file is compressed in zip, rar, tar, tar.gz or tar.bz2 format do not in" & _
            "clude the file extension in this field. This is detected automatically."
        Return ctrl
    End Function

    '''<summary>
    '''__control36 control.
    '''</summary>
    Private Function __BuildControl__control36() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell

        ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")

        ctrl.Attributes("class") = "FieldValue"

        Dim parser As Global.System.Web.UI.IParserAccessor = CType(ctrl, Global.System.Web.UI.IParserAccessor)

        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                            "))


        Dim __ctrlTextBoxFilesFolderName As Global.TCAdmin.SDK.Web.UI.TextBox = Me.__BuildControlTextBoxFilesFolderName()

        parser.AddParsedSubObject(__ctrlTextBoxFilesFolderName)

        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                        "))

        Return ctrl
    End Function

    '''<summary>
    '''__control34 control.
    '''</summary>
    Private Sub __BuildControl__control34(ByVal __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCellCollection)

        Dim __ctrl35 As Global.System.Web.UI.HtmlControls.HtmlTableCell = Me.__BuildControl__control35

        __ctrl.Add(__ctrl35)

        Dim __ctrl36 As Global.System.Web.UI.HtmlControls.HtmlTableCell = Me.__BuildControl__control36

        __ctrl.Add(__ctrl36)

    End Sub

    '''<summary>
    '''TRFilesFolderName control.
    '''</summary>
    Private Function __BuildControlTRFilesFolderName() As Global.System.Web.UI.HtmlControls.HtmlTableRow
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlTableRow

        ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableRow

        Me.TRFilesFolderName = ctrl

        ctrl.ID = "TRFilesFolderName"

        Me.__BuildControl__control34(ctrl.Cells)

        Return ctrl
    End Function

    '''<summary>
    '''CheckBoxEnableFileIntegrity control.
    '''</summary>
    Private Function __BuildControlCheckBoxEnableFileIntegrity() As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.CheckBox
        ctrl = New Global.TCAdmin.SDK.Web.UI.CheckBox
        Me.CheckBoxEnableFileIntegrity = ctrl
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.AutoPostBack = True
        ctrl.ID = "CheckBoxEnableFileIntegrity"
        ctrl.Text = "Enable file integrity verifier"
        ctrl.ToolTip = "Allows verification of the service's files. <b><a class='HyperLink' href='http://h" & _
            "elp.example/File_Integrity_Verifier' target='_blank'>For more information re" & _
            "ad this article</a></b>."
        Return ctrl
    End Function

    '''<summary>
    '''LabelFileIntegrityVerifyMethod control.
    '''</summary>
    Private Function __BuildControlLabelFileIntegrityVerifyMethod() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.Label
        ctrl = New Global.TCAdmin.SDK.Web.UI.Label
        Me.LabelFileIntegrityVerifyMethod = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelFileIntegrityVerifyMethod"
        ctrl.EnableViewState = False
        ctrl.Text = "Verify Method:"
        Return ctrl
    End Function

    '''<summary>
    '''RadioButtonIntegrityCrc32 control.
    '''</summary>
    Private Function __BuildControlRadioButtonIntegrityCrc32() As Global.TCAdmin.SDK.Web.UI.RadioButton
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.RadioButton
        ctrl = New Global.TCAdmin.SDK.Web.UI.RadioButton
        Me.RadioButtonIntegrityCrc32 = ctrl
        ctrl.SkinID = "RadioButton"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "RadioButtonIntegrityCrc32"
        ctrl.GroupName = "IntegrityVerifyMethod"
        ctrl.Text = "Compare CRC32 checksums"
        ctrl.ToolTip = "Verify the file's integrity by comparing their CRC32 checksums. This method is slower" & _
            " but more accurate."
        ctrl.Checked = True
        Return ctrl
    End Function

    '''<summary>
    '''RadioButtonIntegrityFileSize control.
    '''</summary>
    Private Function __BuildControlRadioButtonIntegrityFileSize() As Global.TCAdmin.SDK.Web.UI.RadioButton
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.RadioButton
        ctrl = New Global.TCAdmin.SDK.Web.UI.RadioButton
        Me.RadioButtonIntegrityFileSize = ctrl
        ctrl.SkinID = "RadioButton"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "RadioButtonIntegrityFileSize"
        ctrl.GroupName = "IntegrityVerifyMethod"
        ctrl.Text = "Compare file sizes"
        ctrl.ToolTip = "Verify the file's integrity by comparing their sizes. This method is faster but les" & _
            "s accurate."
        Return ctrl
    End Function

    '''<summary>
    '''CheckBoxIntegrityVerifyAfterCreate control.
    '''</summary>
    Private Function __BuildControlCheckBoxIntegrityVerifyAfterCreate() As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.CheckBox
        ctrl = New Global.TCAdmin.SDK.Web.UI.CheckBox
        Me.CheckBoxIntegrityVerifyAfterCreate = ctrl
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "CheckBoxIntegrityVerifyAfterCreate"
        ctrl.Text = "Verify files after service is created"
        Return ctrl
    End Function

    '''<summary>
    '''CheckBoxIntegrityVerifyAfterReinstall control.
    '''</summary>
    Private Function __BuildControlCheckBoxIntegrityVerifyAfterReinstall() As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.CheckBox
        ctrl = New Global.TCAdmin.SDK.Web.UI.CheckBox
        Me.CheckBoxIntegrityVerifyAfterReinstall = ctrl
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "CheckBoxIntegrityVerifyAfterReinstall"
        ctrl.Text = "Verify files after service is reinstalled"
        Return ctrl
    End Function

    '''<summary>
    '''CheckBoxIntegrityVerifyAfterModMapUpdate control.
    '''</summary>
    Private Function __BuildControlCheckBoxIntegrityVerifyAfterModMapUpdate() As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.CheckBox
        ctrl = New Global.TCAdmin.SDK.Web.UI.CheckBox
        Me.CheckBoxIntegrityVerifyAfterModMapUpdate = ctrl
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "CheckBoxIntegrityVerifyAfterModMapUpdate"
        ctrl.Text = "Verify files installed by a mod, map pack or update"
        Return ctrl
    End Function

    '''<summary>
    '''PlaceHolderFileIntegrityOptions control.
    '''</summary>
    Private Function __BuildControlPlaceHolderFileIntegrityOptions() As Global.TCAdmin.SDK.Web.UI.PlaceHolder
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.PlaceHolder
        ctrl = New Global.TCAdmin.SDK.Web.UI.PlaceHolder
        Me.PlaceHolderFileIntegrityOptions = ctrl
        ctrl.ID = "PlaceHolderFileIntegrityOptions"
        ctrl.Visible = False

        Dim parser As Global.System.Web.UI.IParserAccessor = CType(ctrl, Global.System.Web.UI.IParserAccessor)

        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                    <tr>" & vbCrLf & "                        <td class=""FieldName"">" & vbCrLf & "                        </td>" & vbCrLf & "                        <td class=""FieldValue"">" & vbCrLf & "                            "))


        Dim __ctrlCheckBoxEnableFileIntegrity As Global.TCAdmin.SDK.Web.UI.CheckBox = Me.__BuildControlCheckBoxEnableFileIntegrity()

        parser.AddParsedSubObject(__ctrlCheckBoxEnableFileIntegrity)

        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                    <tr>" & vbCrLf & "                        <td class=""FieldName"">" & vbCrLf & "                            "))


        Dim __ctrlLabelFileIntegrityVerifyMethod As Global.TCAdmin.SDK.Web.UI.Label = Me.__BuildControlLabelFileIntegrityVerifyMethod()

        parser.AddParsedSubObject(__ctrlLabelFileIntegrityVerifyMethod)

        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                        </td>                        " & vbCrLf & "                        <td class=""FieldValue"">" & vbCrLf & "                            "))


        Dim __ctrlRadioButtonIntegrityCrc32 As Global.TCAdmin.SDK.Web.UI.RadioButton = Me.__BuildControlRadioButtonIntegrityCrc32()

        parser.AddParsedSubObject(__ctrlRadioButtonIntegrityCrc32)


        Dim __ctrlRadioButtonIntegrityFileSize As Global.TCAdmin.SDK.Web.UI.RadioButton = Me.__BuildControlRadioButtonIntegrityFileSize()

        parser.AddParsedSubObject(__ctrlRadioButtonIntegrityFileSize)

        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                    <tr>" & vbCrLf & "                        <td class=""FieldName"">" & vbCrLf & "                        </td>" & vbCrLf & "                        <td class=""FieldValue"">" & vbCrLf & "                            "))


        Dim __ctrlCheckBoxIntegrityVerifyAfterCreate As Global.TCAdmin.SDK.Web.UI.CheckBox = Me.__BuildControlCheckBoxIntegrityVerifyAfterCreate()

        parser.AddParsedSubObject(__ctrlCheckBoxIntegrityVerifyAfterCreate)

        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                    <tr>" & vbCrLf & "                        <td class=""FieldName"">" & vbCrLf & "                        </td>" & vbCrLf & "                        <td class=""FieldValue"">" & vbCrLf & "                            "))


        Dim __ctrlCheckBoxIntegrityVerifyAfterReinstall As Global.TCAdmin.SDK.Web.UI.CheckBox = Me.__BuildControlCheckBoxIntegrityVerifyAfterReinstall()

        parser.AddParsedSubObject(__ctrlCheckBoxIntegrityVerifyAfterReinstall)

        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                    <tr>" & vbCrLf & "                        <td class=""FieldName"">" & vbCrLf & "                        </td>" & vbCrLf & "                        <td class=""FieldValue"">" & vbCrLf & "                            "))


        Dim __ctrlCheckBoxIntegrityVerifyAfterModMapUpdate As Global.TCAdmin.SDK.Web.UI.CheckBox = Me.__BuildControlCheckBoxIntegrityVerifyAfterModMapUpdate()

        parser.AddParsedSubObject(__ctrlCheckBoxIntegrityVerifyAfterModMapUpdate)

        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf))

        Return ctrl
    End Function

    '''<summary>
    '''CheckBoxEnableExternalDownload control.
    '''</summary>
    Private Function __BuildControlCheckBoxEnableExternalDownload() As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.CheckBox
        ctrl = New Global.TCAdmin.SDK.Web.UI.CheckBox
        Me.CheckBoxEnableExternalDownload = ctrl
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.AutoPostBack = True
        ctrl.ID = "CheckBoxEnableExternalDownload"
        ctrl.Text = "Enable external download"
        ctrl.ToolTip = "Download the game files from an external server if they don't exist locally."
        Return ctrl
    End Function

    '''<summary>
    '''LabelExternalDownloadUrl control.
    '''</summary>
    Private Function __BuildControlLabelExternalDownloadUrl() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.Label
        ctrl = New Global.TCAdmin.SDK.Web.UI.Label
        Me.LabelExternalDownloadUrl = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelExternalDownloadUrl"
        ctrl.EnableViewState = False
        ctrl.Text = "Download URL:"
        Return ctrl
    End Function

    '''<summary>
    '''TextBoxExternalDownloadUrl control.
    '''</summary>
    Private Function __BuildControlTextBoxExternalDownloadUrl() As Global.TCAdmin.SDK.Web.UI.TextBox
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.TextBox
        ctrl = New Global.TCAdmin.SDK.Web.UI.TextBox
        Me.TextBoxExternalDownloadUrl = ctrl
        ctrl.SkinID = "TextBox"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "TextBoxExternalDownloadUrl"
        ctrl.ToolTip = "The URL to the file download."
        Return ctrl
    End Function

    '''<summary>
    '''LabelExternalDownloadSaveName control.
    '''</summary>
    Private Function __BuildControlLabelExternalDownloadSaveName() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.Label
        ctrl = New Global.TCAdmin.SDK.Web.UI.Label
        Me.LabelExternalDownloadSaveName = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelExternalDownloadSaveName"
        ctrl.EnableViewState = False
        ctrl.Text = "Save Filename:"
        Return ctrl
    End Function

    '''<summary>
    '''TextBoxExternalDownloadSaveName control.
    '''</summary>
    Private Function __BuildControlTextBoxExternalDownloadSaveName() As Global.TCAdmin.SDK.Web.UI.TextBox
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.TextBox
        ctrl = New Global.TCAdmin.SDK.Web.UI.TextBox
        Me.TextBoxExternalDownloadSaveName = ctrl
        ctrl.SkinID = "TextBox"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "TextBoxExternalDownloadSaveName"
        ctrl.ToolTip = "The name that will be given to the downloaded file."
        Return ctrl
    End Function

    '''<summary>
    '''LabelExternalDownloadExtractOption control.
    '''</summary>
    Private Function __BuildControlLabelExternalDownloadExtractOption() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.Label
        ctrl = New Global.TCAdmin.SDK.Web.UI.Label
        Me.LabelExternalDownloadExtractOption = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelExternalDownloadExtractOption"
        ctrl.EnableViewState = False
        ctrl.Text = "Extract File:"
        Return ctrl
    End Function

    '''<summary>
    '''DropDownListExternalDownloadExtractOption control.
    '''</summary>
    Private Function __BuildControlDropDownListExternalDownloadExtractOption() As Global.TCAdmin.SDK.Web.UI.DropDownList
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.DropDownList
        ctrl = New Global.TCAdmin.SDK.Web.UI.DropDownList
        Me.DropDownListExternalDownloadExtractOption = ctrl
        ctrl.SkinID = "DropDownList"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "DropDownListExternalDownloadExtractOption"
        ctrl.EnumAssembly = "TCAdmin.GameHosting.SDK"
        ctrl.EnumType = "TCAdmin.GameHosting.SDK.Resources.Objects.ExternalDownloadExtractOptions"
        Return ctrl
    End Function

    '''<summary>
    '''LabelExternalDownloadScriptEngine control.
    '''</summary>
    Private Function __BuildControlLabelExternalDownloadScriptEngine() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.Label
        ctrl = New Global.TCAdmin.SDK.Web.UI.Label
        Me.LabelExternalDownloadScriptEngine = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelExternalDownloadScriptEngine"
        ctrl.EnableViewState = False
        ctrl.Text = "Script Engine:"
        Return ctrl
    End Function

    '''<summary>
    '''DropDownListExternalDownloadScriptEngine control.
    '''</summary>
    Private Function __BuildControlDropDownListExternalDownloadScriptEngine() As Global.TCAdmin.SDK.Web.UI.DropDownList
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.DropDownList
        ctrl = New Global.TCAdmin.SDK.Web.UI.DropDownList
        Me.DropDownListExternalDownloadScriptEngine = ctrl
        ctrl.SkinID = "DropDownList"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "DropDownListExternalDownloadScriptEngine"
        ctrl.DataTextField = "Name"
        ctrl.DataValueField = "ScriptEngineId"
        ctrl.ToolTip = "The type of script that you want to create."
        Return ctrl
    End Function

    '''<summary>
    '''LabelExternalDownloadScript control.
    '''</summary>
    Private Function __BuildControlLabelExternalDownloadScript() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.Label
        ctrl = New Global.TCAdmin.SDK.Web.UI.Label
        Me.LabelExternalDownloadScript = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelExternalDownloadScript"
        ctrl.EnableViewState = False
        ctrl.Text = "Post Download Script:"
        Return ctrl
    End Function

    '''<summary>
    '''TextBoxExternalDownloadScript control.
    '''</summary>
    Private Function __BuildControlTextBoxExternalDownloadScript() As Global.TCAdmin.SDK.Web.UI.TextBox
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.TextBox
        ctrl = New Global.TCAdmin.SDK.Web.UI.TextBox
        Me.TextBoxExternalDownloadScript = ctrl
        ctrl.SkinID = "TextAreaLargeScript"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "TextBoxExternalDownloadScript"
        ctrl.TextMode = System.Web.UI.WebControls.TextBoxMode.MultiLine
        ctrl.ToolTip = "Available variables: FilesFolderName, FilesFolderFullName, GameFilesPath, Download" & _
            "edFile, DownloadedFileWithoutExtension. <b><a href='http://help.example/Cust" & _
            "om_Scripts' target='_blank' class='HyperLink'>Read this article for more informa" & _
            "tion.</a></b>"
        Return ctrl
    End Function

    '''<summary>
    '''LabelExternalDownloadLicense control.
    '''</summary>
    Private Function __BuildControlLabelExternalDownloadLicense() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.Label
        ctrl = New Global.TCAdmin.SDK.Web.UI.Label
        Me.LabelExternalDownloadLicense = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelExternalDownloadLicense"
        ctrl.EnableViewState = False
        ctrl.Text = "License Agreement:"
        Return ctrl
    End Function

    '''<summary>
    '''TextBoxExternalDownloadLicense control.
    '''</summary>
    Private Function __BuildControlTextBoxExternalDownloadLicense() As Global.TCAdmin.SDK.Web.UI.TextBox
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.TextBox
        ctrl = New Global.TCAdmin.SDK.Web.UI.TextBox
        Me.TextBoxExternalDownloadLicense = ctrl
        ctrl.SkinID = "TextAreaLargeScript"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "TextBoxExternalDownloadLicense"
        ctrl.TextMode = System.Web.UI.WebControls.TextBoxMode.MultiLine
        Return ctrl
    End Function
End Class
End Namespace
