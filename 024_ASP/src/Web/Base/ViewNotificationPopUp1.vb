Namespace Web.Base
    ''' <summary>
    ''' Code-behind of the notification pop-up control (~/Interface/Base/UserControls/ViewNotificationPopUp.ascx):
    ''' shows the signed-in user's notification of ?msgid= and marks it read.
    ''' </summary>
    Public Class ViewNotificationPopUp1
        Inherits TCAdmin.SDK.Web.UI.UserControl

        Protected WithEvents PlaceHolderMessage As TCAdmin.SDK.Web.UI.PlaceHolder

        Protected Overrides Sub OnLoad(e As EventArgs)
            MyBase.OnLoad(e)
            Dim message As TCAdmin.SDK.Objects.UserMessage = MyNotifications1.OpenNotification()
            Me.PlaceHolderMessage.Controls.Add(New System.Web.UI.LiteralControl(If(message Is Nothing, "The notification was not found.", MyNotifications1.FormatNotification(message))))
        End Sub
    End Class
End Namespace
