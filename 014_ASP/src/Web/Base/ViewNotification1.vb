Namespace Web.Base
    ''' <summary>
    ''' Code-behind of the view notification control (~/Interface/Base/UserControls/ViewNotification.ascx):
    ''' shows the signed-in user's notification of ?msgid= and marks it read; the tool bar's Delete
    ''' deletes it and goes back to the notifications.
    ''' </summary>
    Public Class ViewNotification1
        Inherits TCAdmin.SDK.Web.UI.UserControl

        Protected WithEvents PanelContainer As TCAdmin.SDK.Web.UI.Panel
        Protected WithEvents TabToolBar1 As TabToolBar
        Protected WithEvents PlaceHolderMessage As TCAdmin.SDK.Web.UI.PlaceHolder

        Private _message As TCAdmin.SDK.Objects.UserMessage

        Protected Overrides Sub OnLoad(e As EventArgs)
            MyBase.OnLoad(e)
            Me.TabToolBar1.ButtonSave.Visible = False
            _message = MyNotifications1.OpenNotification()
            Me.TabToolBar1.ButtonDelete.Visible = _message IsNot Nothing
            Me.TabToolBar1.ButtonCancel.NavigateUrl = "~/Interface/Base/MyNotifications.aspx"
            Me.PlaceHolderMessage.Controls.Add(New System.Web.UI.LiteralControl(If(_message Is Nothing, "The notification was not found.", MyNotifications1.FormatNotification(_message))))
        End Sub

        Private Sub TabToolBar1_ButtonClick(sender As Object, e As Telerik.Web.UI.RadToolBarEventArgs) Handles TabToolBar1.ButtonClick
            If e.Item.Value <> "delete" OrElse _message Is Nothing Then Return
            _message.Delete()
            Me.Response.Redirect("~/Interface/Base/MyNotifications.aspx", True)
        End Sub
    End Class
End Namespace
