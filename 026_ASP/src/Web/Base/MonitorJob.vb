Imports System.Net

Namespace Web.Base
    ''' <summary>
    ''' Hands long work to a public monitor page (~/Public/KIND.aspx, Monitor.Web.Base.KIND): the job
    ''' is kept in the application state under a random key, and the page is requested with that key
    ''' in ?job=; the page takes the job out, so it runs once.
    ''' </summary>
    Public NotInheritable Class MonitorJob
        Private Sub New()
        End Sub

        ''' <summary>Runs the job and returns the monitor page's answer.</summary>
        Public Shared Function Run(control As System.Web.UI.Control, kind As String, job As Object) As String
            Return Request(Prepare(control, kind, job))
        End Function

        ''' <summary>Starts the job and returns at once.</summary>
        Public Shared Sub Start(control As System.Web.UI.Control, kind As String, job As Object)
            Dim url As Uri = Prepare(control, kind, job)
            Threading.Tasks.Task.Run(Function() Request(url))
        End Sub

        ''' <summary>Hands the job to the page and returns the page's address, for the browser to open (a download, an upload form).</summary>
        Public Shared Function Hand(control As System.Web.UI.Control, kind As String, job As Object) As Uri
            Return Prepare(control, kind, job)
        End Function

        Private Shared Function Prepare(control As System.Web.UI.Control, kind As String, job As Object) As Uri
            Dim key As String = Guid.NewGuid().ToString("N")
            control.Page.Application(kind & ":" & key) = job
            Return New Uri(control.Page.Request.Url, control.ResolveUrl("~/Public/" & kind & ".aspx?job=" & key))
        End Function

        Private Shared Function Request(url As Uri) As String
            Using client As New WebClient() With {.Proxy = Nothing, .Encoding = Text.Encoding.UTF8}
                Return client.DownloadString(url)
            End Using
        End Function
    End Class
End Namespace
