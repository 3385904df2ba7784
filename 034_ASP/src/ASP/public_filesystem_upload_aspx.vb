Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls

Namespace ASP
    ''' <summary>
    ''' The compiled part of ~/Public/FileSystem/Upload.aspx, written from its markup: the upload form
    ''' (three file fields, each with its result, the error message, the Upload button) with the
    ''' upload library's progress bar, beside its code file (Upload.aspx.vb) and designer file.
    ''' </summary>
    <System.Runtime.CompilerServices.CompilerGlobalScope()>
    Partial Public Class public_filesystem_upload_aspx
        Private Shared __initialized As Boolean
        Private Shared __stringResource As Object
        Private Shared __fileDependencies As Object

        Private Const VerticalSpacerRow As String = "        <tr>" & vbCrLf & "            <td class=""SolneZa_VerticalSpacer"" colspan=""3"">" & vbCrLf & "            </td>" & vbCrLf & "        </tr>" & vbCrLf

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlinfiniteProgressBarStyle() As HtmlGenericControl
            Dim style As New HtmlGenericControl("style")
            Me.infiniteProgressBarStyle = style
            style.ID = "infiniteProgressBarStyle"
            style.Attributes("type") = "text/css"
            style.Visible = False
            CType(style, IParserAccessor).AddParsedSubObject(New LiteralControl(vbCrLf & "        div.progresseparator{width:5px;height:20px;background-color:#F6A72A;float:left;}" & vbCrLf & "        div.progresseparator2{width:3px;height:14px;background-color:#FFE151;margin:3px 0px 0px 1px;}" & vbCrLf & "    "))
            Return style
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlHead1() As HtmlHead
            Dim head As New HtmlHead("head")
            Me.Head1 = head
            head.ID = "Head1"
            Dim title As New HtmlTitle()
            CType(title, IParserAccessor).AddParsedSubObject(New LiteralControl("Upload"))
            Dim parser As IParserAccessor = head
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
            parser.AddParsedSubObject(title)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
            parser.AddParsedSubObject(__BuildControlinfiniteProgressBarStyle())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf))
            Return head
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Shared Function __BuildLabel(id As String, text As String, cssClass As String) As Label
            Dim label As New Label()
            label.ID = id
            label.CssClass = cssClass
            If text IsNot Nothing Then label.Text = text
            Return label
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlTr1() As HtmlTableRow
            Dim row As New HtmlTableRow()
            Me.Tr1 = row
            row.ID = "Tr1"
            row.Visible = False
            Dim cell As New HtmlTableCell("td")
            cell.Attributes("class") = "Centered"
            cell.ColSpan = 3
            Me.LabelUploadTo = __BuildLabel("LabelUploadTo", "Upload To:", "Label")
            Me.LabelUploadPath = __BuildLabel("LabelUploadPath", "", "Label")
            Dim parser As IParserAccessor = cell
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                "))
            parser.AddParsedSubObject(Me.LabelUploadTo)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                "))
            parser.AddParsedSubObject(Me.LabelUploadPath)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
            row.Cells.Add(cell)
            Return row
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Shared Function __BuildInputFile(id As String) As Brettle.Web.NeatUpload.InputFile
            Dim input As New Brettle.Web.NeatUpload.InputFile()
            input.ID = id
            input.CssClass = "SolneZa_Upload"
            Return input
        End Function

        ''' <summary>A row of the form: the file's label, its file field and its result.</summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Shared Sub __BuildFileRow(parser As IParserAccessor, label As Label, input As Brettle.Web.NeatUpload.InputFile, result As Label)
            parser.AddParsedSubObject(New LiteralControl("        <tr>" & vbCrLf & "            <td class=""FieldName"">" & vbCrLf & "                "))
            parser.AddParsedSubObject(label)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            </td>" & vbCrLf & "            <td class=""FieldValue"">" & vbCrLf & "                "))
            parser.AddParsedSubObject(input)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            </td>" & vbCrLf & "            <td class=""FieldValue"">" & vbCrLf & "                "))
            parser.AddParsedSubObject(result)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            </td>" & vbCrLf & "        </tr>" & vbCrLf))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlButtonUpload() As Button
            Dim button As New Button()
            Me.ButtonUpload = button
            button.ID = "ButtonUpload"
            button.Text = "Upload"
            button.CssClass = "Button NormalButton"
            button.OnClientClick = "ipb=document.getElementById('infiniteProgressBar'); if(ipb){ipb.style.visibility='visible';};document.getElementById('uploadForm').style.cursor='progress';document.getElementById('ButtonUpload').value='. . .';document.getElementById('ButtonUpload').style.cursor='progress';"
            Return button
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlprogressBar() As Brettle.Web.NeatUpload.ProgressBar
            Dim bar As New Brettle.Web.NeatUpload.ProgressBar()
            Me.progressBar = bar
            bar.ID = "progressBar"
            bar.Inline = True
            bar.Triggers = "ButtonUpload"
            bar.Url = "~/NeatUpload/Progress.aspx"
            Return bar
        End Function

        ''' <summary>The progress bar that shows while a file is sent: 22 nested bars.</summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlinfiniteProgressBar() As HtmlGenericControl
            Dim div As New HtmlGenericControl("div")
            Me.infiniteProgressBar = div
            div.ID = "infiniteProgressBar"
            div.Visible = False
            div.Style("visibility") = "hidden"
            CType(div, IParserAccessor).AddParsedSubObject(New LiteralControl(String.Concat(Enumerable.Repeat("<div class=""progresseparator progresseparator2"">", 22)) & String.Concat(Enumerable.Repeat("</div>", 22))))
            Return div
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControluploadForm() As HtmlForm
            Dim form As New HtmlForm()
            Me.uploadForm = form
            form.ID = "uploadForm"
            Me.LabelFile1 = __BuildLabel("LabelFile1", "File 1:", "Label")
            Me.inputFile1 = __BuildInputFile("inputFile1")
            Me.LabelUploadResult1 = __BuildLabel("LabelUploadResult1", Nothing, "Label")
            Me.LabelFile2 = __BuildLabel("LabelFile2", "File 2:", "Label")
            Me.inputFile2 = __BuildInputFile("inputFile2")
            Me.LabelUploadResult2 = __BuildLabel("LabelUploadResult2", Nothing, "Label")
            Me.LabelFile3 = __BuildLabel("LabelFile3", "File 3:", "Label")
            Me.inputFile3 = __BuildInputFile("inputFile3")
            Me.LabelUploadResult3 = __BuildLabel("LabelUploadResult3", Nothing, "Label")
            Me.LabelErrorMessage = __BuildLabel("LabelErrorMessage", Nothing, "LabelOff")
            Dim parser As IParserAccessor = form
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    <table cellspacing=""0"" cellpadding=""0"" border=""0"" width=""100%"" class=""Table"">" & vbCrLf & VerticalSpacerRow & "        "))
            parser.AddParsedSubObject(__BuildControlTr1())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & VerticalSpacerRow))
            __BuildFileRow(parser, Me.LabelFile1, Me.inputFile1, Me.LabelUploadResult1)
            __BuildFileRow(parser, Me.LabelFile2, Me.inputFile2, Me.LabelUploadResult2)
            __BuildFileRow(parser, Me.LabelFile3, Me.inputFile3, Me.LabelUploadResult3)
            parser.AddParsedSubObject(New LiteralControl("        <tr>" & vbCrLf & "            <td class=""SolneZa_VerticalSpacer"" colspan=""3"">" & vbCrLf & "                "))
            parser.AddParsedSubObject(Me.LabelErrorMessage)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            </td>" & vbCrLf & "        </tr>" & vbCrLf & "        <tr>" & vbCrLf & "            <td class=""Centered"" colspan=""3"">" & vbCrLf & "                "))
            parser.AddParsedSubObject(__BuildControlButtonUpload())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            </td>" & vbCrLf & "        </tr>" & vbCrLf & VerticalSpacerRow & "    </table>" & vbCrLf & "    "))
            parser.AddParsedSubObject(__BuildControlprogressBar())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
            parser.AddParsedSubObject(__BuildControlinfiniteProgressBar())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
            Return form
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControlTree(ByVal __ctrl As Global.ASP.public_filesystem_upload_aspx)
            __ctrl.ViewStateEncryptionMode = Global.System.Web.UI.ViewStateEncryptionMode.Always
            __ctrl.MaintainScrollPositionOnPostBack = True
            Me.InitializeCulture()
            Dim parser As IParserAccessor = __ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & vbCrLf & vbCrLf & "<!DOCTYPE html PUBLIC ""-//W3C//DTD XHTML 1.0 Transitional//EN"" ""http://www.w3.org/TR/xhtml1/DTD/xhtml1-transitional.dtd"">" & vbCrLf & "<html>" & vbCrLf))
            parser.AddParsedSubObject(__BuildControlHead1())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "<body class=""DialogMainBody"">" & vbCrLf & "    "))
            parser.AddParsedSubObject(__BuildControluploadForm())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "</body>" & vbCrLf & "</html>" & vbCrLf))
        End Sub

        ''' <summary>The code file holds the constructor: the path and the shared resources are set here, before the tree is built.</summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Protected Overrides Sub FrameworkInitialize()
            Me.AppRelativeVirtualPath = "~/Public/FileSystem/Upload.aspx"
            If Not __initialized Then
                __stringResource = Me.ReadStringResource()
                __fileDependencies = Me.GetWrappedFileDependencies(New String() {"~/Public/FileSystem/Upload.aspx"})
                __initialized = True
            End If
            MyBase.FrameworkInitialize()
            Me.SetStringResourcePointer(__stringResource, 0)
            Me.__BuildControlTree(Me)
            Me.AddWrappedFileDependencies(__fileDependencies)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Public Overrides Function GetTypeHashCode() As Integer
            Return 5381
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Public Overrides Sub ProcessRequest(ByVal context As Global.System.Web.HttpContext)
            MyBase.ProcessRequest(context)
        End Sub
    End Class
End Namespace
