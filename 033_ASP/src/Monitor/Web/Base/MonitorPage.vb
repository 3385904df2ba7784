Namespace Monitor.Web.Base
    ''' <summary>
    ''' The base of the public monitor pages that run the long work an interactive page hands over
    ''' (see Web.Base.MonitorJob): the job is kept in the application state under a random key, which
    ''' the page gets in ?job= and takes out, so that each job runs once (a page with a form may keep
    ''' it for its postbacks). Open without signing in (a
    ''' page runs only what was handed over), with no theme (there is no page header for its
    ''' stylesheets); the answer is plain text.
    ''' </summary>
    Public MustInherit Class MonitorPage
        Inherits TCAdmin.SDK.Web.UI.Page

        Protected Overrides ReadOnly Property RequiresLogin As Boolean
            Get
                Return False
            End Get
        End Property

        Protected Overrides Sub OnPreInit(e As EventArgs)
            MyBase.OnPreInit(e)
            Me.Theme = Nothing
        End Sub

        ''' <summary>The job of ?job= handed over for this kind of page (kept for the next request when asked); a 404 ends the request when there is none.</summary>
        Protected Function TakeJob(kind As String, Optional keep As Boolean = False) As Object
            Dim key As String = kind & ":" & Me.Request.QueryString("job")
            Me.Application.Lock()
            Try
                Dim job As Object = Me.Application(key)
                If job Is Nothing Then
                    ' Answered here, as an HttpException(404) would reach customErrors, which answers 500.
                    Me.Response.Clear()
                    Me.Response.StatusCode = 404
                    Me.Response.ContentType = "text/plain"
                    Me.Response.Write("No such job.")
                    Me.Response.End()
                End If
                If Not keep Then Me.Application.Remove(key)
                Me.Response.ContentType = "text/plain"
                Return job
            Finally
                Me.Application.UnLock()
            End Try
        End Function
    End Class
End Namespace
