''' <summary>
''' Code-behind of the notification pop-up (~/Interface/Base/ViewNotificationPopUp.aspx?msgid=, on
''' the dialog master): hosts the ViewNotificationPopUp1 control, which shows the message.
''' </summary>
Public Class ViewNotificationPopUp
    Inherits TCAdmin.SDK.Web.UI.Page

    Protected WithEvents ViewNotificationPopUp1 As Global.Web.Base.ViewNotificationPopUp1
End Class
