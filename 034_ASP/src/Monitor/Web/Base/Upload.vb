Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls

Namespace Monitor.Web.Base
    ''' <summary>
    ''' Code-behind of ~/Public/FileSystem/Upload.aspx: the upload form for the folder handed over (a
    ''' file manager's folder), kept for the form's postbacks. Upload writes each file chosen into that
    ''' folder under its own name and says beside it that it was uploaded.
    ''' </summary>
    Public Class Upload
        Inherits FileSystemPage

        Protected WithEvents Head1 As HtmlHead
        Protected WithEvents infiniteProgressBarStyle As HtmlGenericControl
        Protected WithEvents LabelUploadTo As Label
        Protected WithEvents LabelUploadPath As Label
        Protected WithEvents Tr1 As HtmlTableRow
        Protected WithEvents LabelFile1 As Label
        Protected WithEvents inputFile1 As Brettle.Web.NeatUpload.InputFile
        Protected WithEvents LabelUploadResult1 As Label
        Protected WithEvents LabelFile2 As Label
        Protected WithEvents inputFile2 As Brettle.Web.NeatUpload.InputFile
        Protected WithEvents LabelUploadResult2 As Label
        Protected WithEvents LabelFile3 As Label
        Protected WithEvents inputFile3 As Brettle.Web.NeatUpload.InputFile
        Protected WithEvents LabelUploadResult3 As Label
        Protected WithEvents LabelErrorMessage As Label
        Protected WithEvents ButtonUpload As Button
        Protected WithEvents progressBar As Brettle.Web.NeatUpload.ProgressBar
        Protected WithEvents infiniteProgressBar As HtmlGenericControl
        Protected WithEvents uploadForm As HtmlForm

        Public Sub New()
            MyBase.New("Upload")
        End Sub

        Protected Overrides Sub OnLoad(e As EventArgs)
            MyBase.OnLoad(e)
            TakeFile(True)
            Me.Response.ContentType = "text/html"
            Me.Tr1.Visible = True
            Me.LabelUploadPath.Text = System.Web.HttpUtility.HtmlEncode(Me.FilePath)
        End Sub

        Private Sub ButtonUpload_Click(sender As Object, e As EventArgs) Handles ButtonUpload.Click
            Dim uploaded As Boolean = False
            For Each pair As Tuple(Of Brettle.Web.NeatUpload.InputFile, Label) In {Tuple.Create(Me.inputFile1, Me.LabelUploadResult1), Tuple.Create(Me.inputFile2, Me.LabelUploadResult2), Tuple.Create(Me.inputFile3, Me.LabelUploadResult3)}
                If Not pair.Item1.HasFile Then Continue For
                Me.Monitor.WriteFile(Me.Monitor.Combine(Me.FilePath, pair.Item1.FileName), pair.Item1.FileContent)
                pair.Item2.Text = System.Web.HttpUtility.HtmlEncode(pair.Item1.FileName) & " uploaded."
                uploaded = True
            Next
            Me.LabelErrorMessage.CssClass = If(uploaded, "LabelOff", "Label")
            Me.LabelErrorMessage.Text = If(uploaded, String.Empty, "Select a file to upload.")
        End Sub
    End Class
End Namespace
