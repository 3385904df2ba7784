Imports TCAdmin.GameHosting.SDK.TeamSpeak

Namespace Web.GameHosting
    ''' <summary>
    ''' Code-behind of the voice server user editor (~/Interface/GameHosting/UserControls/Grid/TeamSpeakUserEdit.ascx):
    ''' a user account of the virtual voice server: its name, password (an empty box keeps it),
    ''' description and whether it is a server admin.
    ''' </summary>
    Public Class TeamSpeakUserEdit
        Inherits TeamSpeakItemEdit(Of VoiceServerUser)

        Protected WithEvents LabelId As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents LabelIdDisplay As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents CheckBoxAdmin As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents TRAdmin As System.Web.UI.HtmlControls.HtmlTableRow
        Protected WithEvents LabelUserName As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxUserName As TCAdmin.SDK.Web.UI.TextBoxLabel
        Protected WithEvents LabelPassword As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxPassword As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents TRPassword As System.Web.UI.HtmlControls.HtmlTableRow
        Protected WithEvents LabelDescription As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxDescription As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents TRDescription As System.Web.UI.HtmlControls.HtmlTableRow

        Protected Overrides Sub Show(user As VoiceServerUser)
            Me.LabelIdDisplay.Text = If(user.Id = 0, String.Empty, user.Id.ToString())
            Me.CheckBoxAdmin.Checked = user.ServerAdmin
            Me.TextBoxUserName.Text = user.Name
            Me.TextBoxDescription.Text = user.Description
        End Sub

        Protected Overrides Sub Fill(user As VoiceServerUser)
            user.ServerAdmin = Me.CheckBoxAdmin.Checked
            user.Name = Me.TextBoxUserName.Text.Trim()
            If Me.TextBoxPassword.Text.Length > 0 Then user.Password = Me.TextBoxPassword.Text
            user.Description = Me.TextBoxDescription.Text.Trim()
        End Sub
    End Class
End Namespace
