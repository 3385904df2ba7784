Imports TCAdmin.SDK.Objects

Namespace Web.Base
    ''' <summary>
    ''' Code-behind of the file server form (~/Interface/Base/UserControls/FileServerDetails.ascx):
    ''' makes a new file server, or edits or deletes the file server of ?fileserverid=. The name and
    ''' the FTP IP are required; an empty password box keeps the stored password. PlaceHolderUserControls holds the modules' parts of the form
    ''' (the game hosting module's game and fast downloads, where compiled), which show and keep their
    ''' settings with the file server (LoadSettings, SaveSettings).
    ''' </summary>
    Public Class FileServerDetails
        Inherits ObjectDetails(Of FileServer)

        Protected WithEvents TabFileServerInfo As Telerik.Web.UI.RadTab
        Protected WithEvents RadTabStripFileServerDetails As Telerik.Web.UI.RadTabStrip
        Protected WithEvents LabelName As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxName As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents RequiredFieldValidatorName As TCAdmin.SDK.Web.UI.RequiredFieldValidator
        Protected WithEvents LabelFtpIp As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxFtpIp As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents RequiredFieldValidatorFtpIp As TCAdmin.SDK.Web.UI.RequiredFieldValidator
        Protected WithEvents LabelFtpPort As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents NumericTextBoxFtpPort As TCAdmin.SDK.Web.UI.NumericTextBox
        Protected WithEvents LabelFtpUser As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxFtpUser As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents LabelFtpPassword As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxFtpPassword As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents CheckBoxCaseSensitive As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents PlaceHolderUserControls As TCAdmin.SDK.Web.UI.PlaceHolder
        Protected WithEvents PageViewFileServerInformation As Telerik.Web.UI.RadPageView
        Protected WithEvents RadMultiPageFileServerDetails As Telerik.Web.UI.RadMultiPage

        ''' <summary>The modules' parts of the file server form.</summary>
        Private Shared ReadOnly ModuleControlPaths As String() = {
            "~/Interface/GameHosting/UserControls/FileServerDetails.ascx",
            "~/Interface/GameHosting/UserControls/FileServerFastDownloadDetails.ascx"}

        Private ReadOnly _moduleControls As New List(Of System.Web.UI.Control)()

        Public Sub New()
            MyBase.New("fileserverid", "~/Interface/Base/FileServers.aspx", "FileServer", "The file server has been saved.")
        End Sub

        Protected Overrides Sub OnInit(e As EventArgs)
            MyBase.OnInit(e)
            For Each path As String In ModuleControlPaths
                Dim control As System.Web.UI.Control
                Try
                    control = Me.LoadControl(path)
                Catch ex As System.Web.HttpException
                    Continue For
                End Try
                control.ID = "ModuleControl" & _moduleControls.Count
                Me.PlaceHolderUserControls.Controls.Add(control)
                _moduleControls.Add(control)
            Next
        End Sub

        Protected Overrides Sub Show(fileServer As FileServer)
            ' The modules' controls are in other parts: late bound.
            _moduleControls.ForEach(Sub(c) CObj(c).LoadSettings(fileServer))
            Me.TextBoxName.Text = fileServer.Name
            Me.TextBoxFtpIp.Text = fileServer.FtpIp
            Me.NumericTextBoxFtpPort.Value = fileServer.FtpPort
            Me.TextBoxFtpUser.Text = fileServer.FtpUser
            Me.CheckBoxCaseSensitive.Checked = fileServer.CaseSensitive
        End Sub

        Protected Overrides Sub Fill(fileServer As FileServer)
            fileServer.Name = Me.TextBoxName.Text.Trim()
            fileServer.FtpIp = Me.TextBoxFtpIp.Text.Trim()
            fileServer.FtpPort = CInt(If(Me.NumericTextBoxFtpPort.Value, 21))
            fileServer.FtpUser = Me.TextBoxFtpUser.Text.Trim()
            If Me.TextBoxFtpPassword.Text.Length > 0 Then fileServer.FtpPassword = Me.TextBoxFtpPassword.Text
            fileServer.CaseSensitive = Me.CheckBoxCaseSensitive.Checked
            _moduleControls.ForEach(Sub(c) CObj(c).SaveSettings(fileServer))
        End Sub
    End Class
End Namespace
