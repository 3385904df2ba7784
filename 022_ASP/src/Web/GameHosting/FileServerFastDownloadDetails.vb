Imports TCAdmin.SDK.Objects

Namespace Web.GameHosting
    ''' <summary>
    ''' Code-behind of the game hosting module's fast download part of the file server form
    ''' (~/Interface/GameHosting/UserControls/FileServerFastDownloadDetails.ascx), which the file server
    ''' form loads into its module controls' place: whether the file server serves the game servers' fast
    ''' downloads, where they are saved on it, the folder template and the address they are fetched from;
    ''' kept with the file server.
    ''' </summary>
    Public Class FileServerFastDownloadDetails
        Inherits TCAdmin.SDK.Web.UI.UserControl

        Protected WithEvents CheckBoxEnableFastDownload As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents LabelFastDownloadSavePath As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxFastDownloadSavePath As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents TRFastDownloadSavePath As System.Web.UI.HtmlControls.HtmlTableRow
        Protected WithEvents LabelFastDownloadFolderTemplate As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxFastDownloadFolderTemplate As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents TRFastDownloadFolderTemplate As System.Web.UI.HtmlControls.HtmlTableRow
        Protected WithEvents LabelFastDownloadUrl As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxFastDownloadUrl As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents TRFastDownloadUrl As System.Web.UI.HtmlControls.HtmlTableRow
        Protected WithEvents PanelFastDownloadDetails As TCAdmin.SDK.Web.UI.Panel

        Public Sub LoadSettings(fileServer As FileServer)
            If fileServer.Setting("EnableFastDownload") IsNot Nothing Then Me.CheckBoxEnableFastDownload.Checked = CBool(fileServer.Setting("EnableFastDownload"))
            For Each field As KeyValuePair(Of String, TCAdmin.SDK.Web.UI.TextBox) In TextFields()
                If fileServer.Setting(field.Key) IsNot Nothing Then field.Value.Text = fileServer.Setting(field.Key)
            Next
        End Sub

        Public Sub SaveSettings(fileServer As FileServer)
            fileServer.Setting("EnableFastDownload") = Me.CheckBoxEnableFastDownload.Checked.ToString()
            For Each field As KeyValuePair(Of String, TCAdmin.SDK.Web.UI.TextBox) In TextFields()
                fileServer.Setting(field.Key) = field.Value.Text.Trim()
            Next
        End Sub

        Private Function TextFields() As Dictionary(Of String, TCAdmin.SDK.Web.UI.TextBox)
            Return New Dictionary(Of String, TCAdmin.SDK.Web.UI.TextBox) From {
                {"FastDownloadSavePath", TextBoxFastDownloadSavePath}, {"FastDownloadFolderTemplate", TextBoxFastDownloadFolderTemplate}, {"FastDownloadUrl", TextBoxFastDownloadUrl}}
        End Function
    End Class
End Namespace
