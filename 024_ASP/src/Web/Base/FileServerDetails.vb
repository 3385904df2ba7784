Imports TCAdmin.SDK.Objects

Namespace Web.Base
    ''' <summary>
    ''' Code-behind of the file server form (~/Interface/Base/UserControls/FileServerDetails.ascx):
    ''' with NewFileServerMode it creates a file server; without it, it edits (or deletes) the file
    ''' server of ?fileserverid=. The name and the FTP IP are required; an empty password box keeps
    ''' the stored password. PlaceHolderUserControls holds the settings other modules add to a file
    ''' server (none in this build).
    ''' </summary>
    Public Class FileServerDetails
        Inherits TCAdmin.SDK.Web.UI.UserControl

        Protected WithEvents TabFileServerInfo As Telerik.Web.UI.RadTab
        Protected WithEvents RadTabStripFileServerDetails As Telerik.Web.UI.RadTabStrip
        Protected WithEvents TabToolBar1 As Global.Web.Base.TabToolBar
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
        Protected WithEvents RecordInformation1 As Global.Web.Base.RecordInformation
        Protected WithEvents PageViewFileServerInformation As Telerik.Web.UI.RadPageView
        Protected WithEvents RadMultiPageFileServerDetails As Telerik.Web.UI.RadMultiPage
        Protected WithEvents PanelContainer As TCAdmin.SDK.Web.UI.Panel

        Private Const ListUrl As String = "~/Interface/Base/FileServers.aspx"

        ''' <summary>Set by the create page (before Load): the form makes a new file server.</summary>
        Public Property NewFileServerMode As Boolean

        Private _fileServer As FileServer

        Protected Overrides Sub OnLoad(e As EventArgs)
            MyBase.OnLoad(e)
            If Not Me.NewFileServerMode Then
                Dim id As Integer
                If Integer.TryParse(Me.Request.QueryString("fileserverid"), id) Then _fileServer = ObjectBase.GetById(Of FileServer)(id)
                If _fileServer Is Nothing Then
                    Me.PanelContainer.Visible = False
                    Return
                End If
            End If
            Me.TabToolBar1.ButtonDelete.Visible = Not Me.NewFileServerMode
            If Me.IsPostBack Then Return
            Dim fileServer As FileServer = If(_fileServer, New FileServer())
            Me.TextBoxName.Text = fileServer.Name
            Me.TextBoxFtpIp.Text = fileServer.FtpIp
            Me.NumericTextBoxFtpPort.Value = fileServer.FtpPort
            Me.TextBoxFtpUser.Text = fileServer.FtpUser
            Me.CheckBoxCaseSensitive.Checked = fileServer.CaseSensitive
            Me.RecordInformation1.LoadRecordInformation(fileServer)
        End Sub

        Private Sub TabToolBar1_ButtonClick(sender As Object, e As Telerik.Web.UI.RadToolBarEventArgs) Handles TabToolBar1.ButtonClick
            If _fileServer Is Nothing AndAlso Not Me.NewFileServerMode Then Return
            Select Case e.Item.Value
                Case "save"
                    Me.Page.Validate("FileServer")
                    If Not Me.Page.IsValid Then Return
                    Dim fileServer As FileServer = If(_fileServer, New FileServer())
                    fileServer.Name = Me.TextBoxName.Text.Trim()
                    fileServer.FtpIp = Me.TextBoxFtpIp.Text.Trim()
                    fileServer.FtpPort = CInt(If(Me.NumericTextBoxFtpPort.Value, 21))
                    fileServer.FtpUser = Me.TextBoxFtpUser.Text.Trim()
                    If Me.TextBoxFtpPassword.Text.Length > 0 Then fileServer.FtpPassword = Me.TextBoxFtpPassword.Text
                    fileServer.CaseSensitive = Me.CheckBoxCaseSensitive.Checked
                    Me.RecordInformation1.SaveRecordInformation(fileServer)
                    fileServer.Save()
                    If Me.NewFileServerMode Then Me.Response.Redirect(ListUrl, True)
                    Me.TabToolBar1.ShowInformation("The file server has been saved.")
                Case "delete"
                    _fileServer.Delete()
                    Me.Response.Redirect(ListUrl, True)
                Case "cancel"
                    Me.Response.Redirect(ListUrl, True)
            End Select
        End Sub
    End Class
End Namespace
