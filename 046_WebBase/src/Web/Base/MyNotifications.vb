''' <summary>
''' Code-behind of the my notifications page (~/Interface/Base/MyNotifications.aspx): hosts the
''' MyNotifications1 control, the grid of the signed-in user's notifications.
''' </summary>
Public Class MyNotifications
    Inherits TCAdmin.SDK.Web.UI.Page

    Protected WithEvents MyNotifications1 As Global.Web.Base.MyNotifications1
End Class
