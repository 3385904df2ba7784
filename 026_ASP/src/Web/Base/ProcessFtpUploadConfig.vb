Imports System.Web.UI

Namespace Web.Base
    ''' <summary>
    ''' Code-behind of the settings of the recurring action "FTP Upload"
    ''' (~/Interface/Base/UserControls/ProcessFtpUploadConfig.ascx): the file (that of the actions before
    ''' it, or the custom file given, whose row shows only then), the FTP server, account and path it is
    ''' uploaded to, and whether it is deleted afterwards.
    ''' </summary>
    Public Class ProcessFtpUploadConfig
        Inherits ActionSettings

        Protected WithEvents LabelUserControls As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents DropDownListSource As TCAdmin.SDK.Web.UI.DropDownList
        Protected WithEvents LabelCustomFiles As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxCustomFiles As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents TRSpecificFiles As System.Web.UI.HtmlControls.HtmlTableRow
        Protected WithEvents LabelFtpServer As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxFtpServer As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents LabelFtpUser As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxFtpUser As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents LabelFtpPassword As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxFtpPassword As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents LabelFtpPath As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxFtpPath As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents CheckBoxDeleteFiles As TCAdmin.SDK.Web.UI.CheckBox

        Protected Overrides Sub OnPreRender(e As EventArgs)
            MyBase.OnPreRender(e)
            Me.TRSpecificFiles.Visible = Me.DropDownListSource.SelectedValue = "1"
        End Sub

        Protected Overrides Function Fields() As Dictionary(Of String, Control)
            Return New Dictionary(Of String, Control) From {
                {"Source", DropDownListSource}, {"CustomFiles", TextBoxCustomFiles}, {"FtpServer", TextBoxFtpServer}, {"FtpUser", TextBoxFtpUser},
                {"FtpPassword", TextBoxFtpPassword}, {"FtpPath", TextBoxFtpPath}, {"DeleteFiles", CheckBoxDeleteFiles}}
        End Function
    End Class
End Namespace
