Imports TCAdmin.SDK.Objects

Namespace Web.GameHosting
    ''' <summary>
    ''' Code-behind of the game hosting module's part of the file server form
    ''' (~/Interface/GameHosting/UserControls/FileServerDetails.ascx), which the file server form loads
    ''' into its module controls' place: whether game servers download their game files from the file
    ''' server, and the path of those files on it; kept with the file server.
    ''' </summary>
    Public Class FileServerDetails
        Inherits TCAdmin.SDK.Web.UI.UserControl

        Protected WithEvents CheckBoxEnableGameDownload As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents LabelPathToGameFiles As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxPathToGameFiles As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents PanelGameDownloadDetails As TCAdmin.SDK.Web.UI.Panel

        Public Sub LoadSettings(fileServer As FileServer)
            If fileServer.Setting("EnableGameDownload") IsNot Nothing Then Me.CheckBoxEnableGameDownload.Checked = CBool(fileServer.Setting("EnableGameDownload"))
            If fileServer.Setting("PathToGameFiles") IsNot Nothing Then Me.TextBoxPathToGameFiles.Text = fileServer.Setting("PathToGameFiles")
        End Sub

        Public Sub SaveSettings(fileServer As FileServer)
            fileServer.Setting("EnableGameDownload") = Me.CheckBoxEnableGameDownload.Checked.ToString()
            fileServer.Setting("PathToGameFiles") = Me.TextBoxPathToGameFiles.Text.Trim()
        End Sub
    End Class
End Namespace
