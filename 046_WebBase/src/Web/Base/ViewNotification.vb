''' <summary>
''' Code-behind of the view notification page (~/Interface/Base/ViewNotification.aspx?msgid=):
''' hosts the ViewNotification1 control, which shows the message.
''' </summary>
Public Class ViewNotification
    Inherits TCAdmin.SDK.Web.UI.Page

    Protected WithEvents ViewNotification1 As Global.Web.Base.ViewNotification1
End Class
