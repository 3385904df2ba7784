Namespace Web.GameHosting
    ''' <summary>
    ''' Code-behind of ~/Interface/GameHosting/UserGameServers.aspx: the GameServers1 grid lists the
    ''' game services of the user of ?userid=, or of the signed-in user.
    ''' </summary>
    Public Class UserGameServers
        Inherits TCAdmin.SDK.Web.UI.Page

        Protected WithEvents GameServers1 As Global.Web.GameHosting.GameServers1

        Protected Overrides Sub OnInit(e As EventArgs)
            MyBase.OnInit(e)
            Dim userId As Integer
            If Not Integer.TryParse(Me.Request.QueryString("userid"), userId) Then
                Dim user As TCAdmin.SDK.Objects.User = TCAdmin.SDK.Web.Session.GetCurrentUser()
                userId = If(user Is Nothing, -1, user.Id)
            End If
            Me.GameServers1.UserId = userId
        End Sub
    End Class
End Namespace
