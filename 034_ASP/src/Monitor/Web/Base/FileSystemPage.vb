Imports TCAdmin.SDK.Objects

Namespace Monitor.Web.Base
    ''' <summary>
    ''' What the public file-system pages share (~/Public/FileSystem/*.aspx): each works on a file or
    ''' folder of a server that a page of the panel handed over (Web.Base.MonitorJob.Hand, kind
    ''' "FileSystem/" and the page's name) as the server's id and the path, through that server's
    ''' monitor. A request without such a job, or whose server is gone, gets a 404.
    ''' </summary>
    Public MustInherit Class FileSystemPage
        Inherits MonitorPage

        Private ReadOnly _kind As String

        Protected Sub New(kind As String)
            _kind = kind
        End Sub

        ''' <summary>The monitor of the job's server.</summary>
        Protected Property Monitor As TCAdmin.SDK.ServerMonitor

        ''' <summary>The job's file or folder on that server.</summary>
        Protected Property FilePath As String

        ''' <summary>Takes the job of ?job= (kept for the page's postbacks when asked).</summary>
        Protected Sub TakeFile(keep As Boolean)
            Dim job As Tuple(Of Integer, String) = CType(TakeJob("FileSystem/" & _kind, keep), Tuple(Of Integer, String))
            Dim server As Server = ObjectBase.GetById(Of Server)(job.Item1)
            If server Is Nothing Then Refuse()
            Me.Monitor = server.GetMonitor()
            Me.FilePath = job.Item2
        End Sub

        ''' <summary>Answers 404 and ends the request.</summary>
        Private Sub Refuse()
            Me.Response.Clear()
            Me.Response.StatusCode = 404
            Me.Response.ContentType = "text/plain"
            Me.Response.Write("Not found.")
            Me.Response.End()
        End Sub

        ''' <summary>Sends the job's file as it is, as an attachment or shown in the browser (a 404 when it is not there).</summary>
        Protected Sub SendFile(contentType As String, disposition As String)
            If Not Me.Monitor.FileExists(Me.FilePath) Then Refuse()
            Me.Response.Clear()
            Me.Response.ContentType = contentType
            Me.Response.AddHeader("Content-Disposition", disposition & "; filename=""" & IO.Path.GetFileName(Me.FilePath.Replace("\"c, "/"c)) & """")
            Me.Response.BinaryWrite(Me.Monitor.ReadFileBytes(Me.FilePath))
            Me.Response.End()
        End Sub
    End Class
End Namespace
