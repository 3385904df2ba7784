Namespace Monitor.Web.Base
    ''' <summary>
    ''' Code-behind of ~/Stats.aspx. The application class counts the requests in progress and the
    ''' requests served since start; the page shows both. It lives beside the application class,
    ''' which counts into it.
    ''' </summary>
    Public Class Stats
        Inherits System.Web.UI.Page

        Public Shared CurrentRequests As Integer
        Public Shared TotalRequests As Integer

        Protected Overrides Sub OnLoad(e As EventArgs)
            MyBase.OnLoad(e)
            Me.Response.ContentType = "text/plain"
            Me.Response.Write(String.Format("CurrentRequests={0}{2}TotalRequests={1}{2}", CurrentRequests, TotalRequests, vbLf))
            Me.Response.End()
        End Sub
    End Class
End Namespace
