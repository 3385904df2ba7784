Namespace Web.GameHosting
    ''' <summary>
    ''' Code-behind of the voice service manager callback (~/Interface/GameHosting/CallBacks/TeamSpeakServiceManager.aspx):
    ''' carries out ?command= (Start, Stop, Restart) for the voice service of ?tsid= and ?port=, and
    ''' answers, as plain text, the service's status afterwards, or an error (status 400) when there
    ''' is no such service or command.
    ''' </summary>
    Public Class TeamSpeakServiceManager1
        Inherits TCAdmin.SDK.Web.UI.Page

        Protected WithEvents form1 As System.Web.UI.HtmlControls.HtmlForm

        Protected Overrides Sub OnLoad(e As EventArgs)
            MyBase.OnLoad(e)
            Dim service As TCAdmin.GameHosting.SDK.Objects.TeamSpeakService = FindService(Me.Request.QueryString("tsid") & "|" & Me.Request.QueryString("port"))
            Dim done As Boolean = Execute(Me.Request.QueryString("command"), service)
            Me.Response.Clear()
            Me.Response.ContentType = "text/plain"
            If done Then
                Me.Response.Write(GetStatus(service))
            Else
                Me.Response.StatusCode = 400
                Me.Response.Write("Error: no such voice service or command.")
            End If
            Me.Response.End()
        End Sub
    End Class
End Namespace
