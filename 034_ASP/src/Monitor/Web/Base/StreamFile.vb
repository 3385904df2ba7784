Namespace Monitor.Web.Base
    ''' <summary>
    ''' Code-behind of ~/Public/FileSystem/StreamFile.aspx: shows the text of the file handed over in
    ''' the browser, once.
    ''' </summary>
    Public Class StreamFile
        Inherits FileSystemPage

        Public Sub New()
            MyBase.New("StreamFile")
        End Sub

        Protected Sub New(kind As String)
            MyBase.New(kind)
        End Sub

        Protected Overrides Sub OnLoad(e As EventArgs)
            MyBase.OnLoad(e)
            TakeFile(False)
            SendFile("text/plain", "inline")
        End Sub
    End Class
End Namespace
