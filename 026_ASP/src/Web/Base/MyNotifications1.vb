Imports System.Web
Imports TCAdmin.SDK.Objects

Namespace Web.Base
    ''' <summary>
    ''' Code-behind of the my notifications control (~/Interface/Base/UserControls/MyNotifications.ascx):
    ''' the grid of the signed-in user's notifications (UserMessage); a row opens the notification.
    ''' </summary>
    Public Class MyNotifications1
        Inherits TCAdmin.SDK.Web.UI.UserControl

        Protected WithEvents GridNotifications As Grid

        Protected Overrides Sub OnLoad(e As EventArgs)
            MyBase.OnLoad(e)
            Dim userId As Integer = TCAdmin.SDK.Web.Session.GetCurrentUser().UserId
            Me.GridNotifications.Filter = Function(m) CType(m, UserMessage).UserId = userId
        End Sub

        ''' <summary>
        ''' The signed-in user's notification of ?msgid=, marked read, or Nothing when there is none
        ''' of that user with that id.
        ''' </summary>
        Public Shared Function OpenNotification() As UserMessage
            Dim user As User = TCAdmin.SDK.Web.Session.GetCurrentUser()
            Dim id As Integer
            If user Is Nothing OrElse Not Integer.TryParse(HttpContext.Current.Request.QueryString("msgid"), id) Then Return Nothing
            Dim message As UserMessage = ObjectBase.GetById(Of UserMessage)(id)
            If message Is Nothing OrElse message.UserId <> user.UserId Then Return Nothing
            If Not message.IsRead Then
                message.IsRead = True
                message.Save()
            End If
            Return message
        End Function

        ''' <summary>The notification's subject, date and text as HTML.</summary>
        Public Shared Function FormatNotification(message As UserMessage) As String
            Return String.Format("<h3>{0}</h3><div class=""NotificationDate"">{1}</div><div class=""NotificationBody"">{2}</div>",
                                 HttpUtility.HtmlEncode(message.Subject), message.DateSent.ToLocalTime(),
                                 HttpUtility.HtmlEncode(If(message.Body, String.Empty)).Replace(vbCrLf, vbLf).Replace(vbLf, "<br />"))
        End Function
    End Class
End Namespace
