Namespace Monitor.Web.Base
    ''' <summary>
    ''' Code-behind of ~/Public/FileSystem/Download.aspx: sends the file handed over (a file
    ''' manager's download) as an attachment, once.
    ''' </summary>
    Public Class Download
        Inherits FileSystemPage

        Public Sub New()
            MyBase.New("Download")
        End Sub

        Protected Overrides Sub OnLoad(e As EventArgs)
            MyBase.OnLoad(e)
            TakeFile(False)
            SendFile("application/octet-stream", "attachment")
        End Sub
    End Class
End Namespace
