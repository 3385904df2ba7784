Option Strict On
Option Explicit On


Namespace ASP
<System.Runtime.CompilerServices.CompilerGlobalScope()>
Public Class interface_gamehosting_usercontrols_fileserverfastdownloaddetails_ascx
    Inherits Global.Web.GameHosting.FileServerFastDownloadDetails

    Private Shared __initialized As Boolean
    Private Shared __stringResource As Object

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Sub New()
        Me.AppRelativeVirtualPath = "~/Interface/GameHosting/UserControls/FileServerFastDownloadDetails.ascx"
        If Not __initialized Then
            __stringResource = Me.ReadStringResource()
            __initialized = True
        End If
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

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlCheckBoxEnableFastDownload() As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim checkBox As New Global.TCAdmin.SDK.Web.UI.CheckBox()
        Me.CheckBoxEnableFastDownload = checkBox
        checkBox.SkinID = "CheckBox"
        checkBox.ApplyStyleSheetSkin(Me.Page)
        checkBox.ID = "CheckBoxEnableFastDownload"
        checkBox.ToolTip = "Enable fast downloads on this server."
        checkBox.Text = "Enable fast downloads"
        Return checkBox
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelFastDownloadSavePath() As Global.TCAdmin.SDK.Web.UI.Label
        Dim label As New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelFastDownloadSavePath = label
        label.SkinID = "Label"
        label.ApplyStyleSheetSkin(Me.Page)
        label.ID = "LabelFastDownloadSavePath"
        label.EnableViewState = False
        label.Text = "Fast Downloads Save Path:"
        Return label
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control3() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim cell As New System.Web.UI.HtmlControls.HtmlTableCell("td")
        CType(cell, System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldName")
        Dim label As Global.TCAdmin.SDK.Web.UI.Label
        Dim parser As System.Web.UI.IParserAccessor = CType(cell, System.Web.UI.IParserAccessor)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "            "))
        label = Me.__BuildControlLabelFastDownloadSavePath()
        parser.AddParsedSubObject(label)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        "))
        Return cell
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTextBoxFastDownloadSavePath() As Global.TCAdmin.SDK.Web.UI.TextBox
        Dim textBox As New Global.TCAdmin.SDK.Web.UI.TextBox()
        Me.TextBoxFastDownloadSavePath = textBox
        textBox.SkinID = "TextBox"
        textBox.ApplyStyleSheetSkin(Me.Page)
        textBox.ID = "TextBoxFastDownloadSavePath"
        textBox.Text = ""
        textBox.ToolTip = "The path where the fast download files will be saved. The files should be accessible from a website."
        Return textBox
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control4() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim cell As New System.Web.UI.HtmlControls.HtmlTableCell("td")
        CType(cell, System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldValue")
        Dim textBox As Global.TCAdmin.SDK.Web.UI.TextBox
        Dim parser As System.Web.UI.IParserAccessor = CType(cell, System.Web.UI.IParserAccessor)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "            "))
        textBox = Me.__BuildControlTextBoxFastDownloadSavePath()
        parser.AddParsedSubObject(textBox)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        "))
        Return cell
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control2(ByVal __ctrl As System.Web.UI.HtmlControls.HtmlTableCellCollection)
        Dim nameCell As System.Web.UI.HtmlControls.HtmlTableCell = Me.__BuildControl__control3()
        __ctrl.Add(nameCell)
        Dim valueCell As System.Web.UI.HtmlControls.HtmlTableCell = Me.__BuildControl__control4()
        __ctrl.Add(valueCell)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTRFastDownloadSavePath() As System.Web.UI.HtmlControls.HtmlTableRow
        Dim row As New System.Web.UI.HtmlControls.HtmlTableRow()
        Me.TRFastDownloadSavePath = row
        row.ID = "TRFastDownloadSavePath"
        Me.__BuildControl__control2(row.Cells)
        Return row
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelFastDownloadFolderTemplate() As Global.TCAdmin.SDK.Web.UI.Label
        Dim label As New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelFastDownloadFolderTemplate = label
        label.SkinID = "Label"
        label.ApplyStyleSheetSkin(Me.Page)
        label.ID = "LabelFastDownloadFolderTemplate"
        label.EnableViewState = False
        label.Text = "Fast Downloads Folder Template:"
        Return label
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control6() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim cell As New System.Web.UI.HtmlControls.HtmlTableCell("td")
        CType(cell, System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldName")
        Dim label As Global.TCAdmin.SDK.Web.UI.Label
        Dim parser As System.Web.UI.IParserAccessor = CType(cell, System.Web.UI.IParserAccessor)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "            "))
        label = Me.__BuildControlLabelFastDownloadFolderTemplate()
        parser.AddParsedSubObject(label)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        "))
        Return cell
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTextBoxFastDownloadFolderTemplate() As Global.TCAdmin.SDK.Web.UI.TextBox
        Dim textBox As New Global.TCAdmin.SDK.Web.UI.TextBox()
        Me.TextBoxFastDownloadFolderTemplate = textBox
        textBox.SkinID = "TextBox"
        textBox.ApplyStyleSheetSkin(Me.Page)
        textBox.ID = "TextBoxFastDownloadFolderTemplate"
        textBox.MaxLength = 255
        textBox.ToolTip = "The template used to determine the folder where the fast download files will be saved."
        Return textBox
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control7() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim cell As New System.Web.UI.HtmlControls.HtmlTableCell("td")
        CType(cell, System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldValue")
        Dim textBox As Global.TCAdmin.SDK.Web.UI.TextBox
        Dim parser As System.Web.UI.IParserAccessor = CType(cell, System.Web.UI.IParserAccessor)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "            "))
        textBox = Me.__BuildControlTextBoxFastDownloadFolderTemplate()
        parser.AddParsedSubObject(textBox)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        "))
        Return cell
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control5(ByVal __ctrl As System.Web.UI.HtmlControls.HtmlTableCellCollection)
        Dim nameCell As System.Web.UI.HtmlControls.HtmlTableCell = Me.__BuildControl__control6()
        __ctrl.Add(nameCell)
        Dim valueCell As System.Web.UI.HtmlControls.HtmlTableCell = Me.__BuildControl__control7()
        __ctrl.Add(valueCell)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTRFastDownloadFolderTemplate() As System.Web.UI.HtmlControls.HtmlTableRow
        Dim row As New System.Web.UI.HtmlControls.HtmlTableRow()
        Me.TRFastDownloadFolderTemplate = row
        row.ID = "TRFastDownloadFolderTemplate"
        Me.__BuildControl__control5(row.Cells)
        Return row
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelFastDownloadUrl() As Global.TCAdmin.SDK.Web.UI.Label
        Dim label As New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelFastDownloadUrl = label
        label.SkinID = "Label"
        label.ApplyStyleSheetSkin(Me.Page)
        label.ID = "LabelFastDownloadUrl"
        label.EnableViewState = False
        label.Text = "Fast Downloads URL:"
        Return label
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control9() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim cell As New System.Web.UI.HtmlControls.HtmlTableCell("td")
        CType(cell, System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldName")
        Dim label As Global.TCAdmin.SDK.Web.UI.Label
        Dim parser As System.Web.UI.IParserAccessor = CType(cell, System.Web.UI.IParserAccessor)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "            "))
        label = Me.__BuildControlLabelFastDownloadUrl()
        parser.AddParsedSubObject(label)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        "))
        Return cell
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTextBoxFastDownloadUrl() As Global.TCAdmin.SDK.Web.UI.TextBox
        Dim textBox As New Global.TCAdmin.SDK.Web.UI.TextBox()
        Me.TextBoxFastDownloadUrl = textBox
        textBox.SkinID = "TextBox"
        textBox.ApplyStyleSheetSkin(Me.Page)
        textBox.ID = "TextBoxFastDownloadUrl"
        textBox.ToolTip = "The base URL pointing to the fast download save path. <span style='font-weight:bold;color:red'><p>For security reasons it is recommended that the website does not have any server side scripting enabled (ASP, ASP.NET, PHP, etc)</p></span>"
        Return textBox
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control10() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim cell As New System.Web.UI.HtmlControls.HtmlTableCell("td")
        CType(cell, System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldValue")
        Dim textBox As Global.TCAdmin.SDK.Web.UI.TextBox
        Dim parser As System.Web.UI.IParserAccessor = CType(cell, System.Web.UI.IParserAccessor)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "            "))
        textBox = Me.__BuildControlTextBoxFastDownloadUrl()
        parser.AddParsedSubObject(textBox)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        "))
        Return cell
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control8(ByVal __ctrl As System.Web.UI.HtmlControls.HtmlTableCellCollection)
        Dim nameCell As System.Web.UI.HtmlControls.HtmlTableCell = Me.__BuildControl__control9()
        __ctrl.Add(nameCell)
        Dim valueCell As System.Web.UI.HtmlControls.HtmlTableCell = Me.__BuildControl__control10()
        __ctrl.Add(valueCell)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTRFastDownloadUrl() As System.Web.UI.HtmlControls.HtmlTableRow
        Dim row As New System.Web.UI.HtmlControls.HtmlTableRow()
        Me.TRFastDownloadUrl = row
        row.ID = "TRFastDownloadUrl"
        Me.__BuildControl__control8(row.Cells)
        Return row
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPanelFastDownloadDetails() As Global.TCAdmin.SDK.Web.UI.Panel
        Dim panel As New Global.TCAdmin.SDK.Web.UI.Panel()
        Me.PanelFastDownloadDetails = panel
        panel.SkinID = "Panel"
        panel.ApplyStyleSheetSkin(Me.Page)
        panel.ID = "PanelFastDownloadDetails"
        Dim checkBox As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim saveRow, folderRow, urlRow As System.Web.UI.HtmlControls.HtmlTableRow
        Dim parser As System.Web.UI.IParserAccessor = CType(panel, System.Web.UI.IParserAccessor)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(0, 263, True))
        checkBox = Me.__BuildControlCheckBoxEnableFastDownload()
        parser.AddParsedSubObject(checkBox)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        </td>" & vbCrLf & "    </tr>" & vbCrLf & "    "))
        saveRow = Me.__BuildControlTRFastDownloadSavePath()
        parser.AddParsedSubObject(saveRow)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    "))
        folderRow = Me.__BuildControlTRFastDownloadFolderTemplate()
        parser.AddParsedSubObject(folderRow)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    "))
        urlRow = Me.__BuildControlTRFastDownloadUrl()
        parser.AddParsedSubObject(urlRow)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    <tr>" & vbCrLf & "        <td class=""TCAdmin_VerticalSpacer"" colspan=""2"">" & vbCrLf & "        </td>" & vbCrLf & "    </tr>" & vbCrLf & "</table>" & vbCrLf))
        Return panel
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControlTree(ByVal __ctrl As interface_gamehosting_usercontrols_fileserverfastdownloaddetails_ascx)
        Dim panel As Global.TCAdmin.SDK.Web.UI.Panel = Me.__BuildControlPanelFastDownloadDetails()
        Dim parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        parser.AddParsedSubObject(panel)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize()
        Me.SetStringResourcePointer(__stringResource, 0)
        Me.__BuildControlTree(Me)
    End Sub
End Class
End Namespace
