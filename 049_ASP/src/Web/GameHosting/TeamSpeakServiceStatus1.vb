Imports TCAdmin.GameHosting.SDK.Objects

Namespace Web.GameHosting
    ''' <summary>
    ''' Code-behind of the voice services grid's status column
    ''' (~/Interface/GameHosting/UserControls/Grid/GridColumns/TeamSpeakServiceStatus.ascx): whether
    ''' the row's voice service runs, as the voice server program says.
    ''' </summary>
    Public Class TeamSpeakServiceStatus1
        Inherits TCAdmin.SDK.Web.UI.UserControl

        Protected WithEvents LabelStatus As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents HiddenFieldTeamSpeakId As TCAdmin.SDK.Web.UI.HiddenField
        Protected WithEvents HiddenFieldTeamSpeakPort As TCAdmin.SDK.Web.UI.HiddenField
        Protected WithEvents HiddenFieldTeamSpeakServiceStatus As TCAdmin.SDK.Web.UI.HiddenField

        Protected Overrides Sub OnDataBinding(e As EventArgs)
            MyBase.OnDataBinding(e)
            Dim status As String = GetStatus(TeamSpeakService.Find(CInt(Me.Eval("TeamSpeakId")), CInt(Me.Eval("Port"))))
            Me.LabelStatus.Text = status
            Me.HiddenFieldTeamSpeakServiceStatus.Value = status
        End Sub
    End Class
End Namespace
