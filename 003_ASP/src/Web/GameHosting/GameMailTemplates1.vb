Imports System.Web.UI.WebControls
Imports TCAdmin.GameHosting.SDK.Objects
Imports TCAdmin.SDK.Objects

Namespace Web.GameHosting
    ''' <summary>
    ''' Code-behind of a game's mail templates (~/Interface/GameHosting/UserControls/GameMailTemplates.ascx):
    ''' the mails the game of ?gameid= sends, to the user and to the administrators, when one of its
    ''' game servers is installed and when it is reinstalled. A kind that is enabled is sent in place of
    ''' the system's template and needs its subjects; one that is not is kept as it is.
    ''' </summary>
    Public Class GameMailTemplates1
        Inherits TCAdmin.SDK.Web.UI.UserControl

        Protected WithEvents RadSpell1 As Telerik.Web.UI.RadSpell
        Protected WithEvents TabInstallTemplate As Telerik.Web.UI.RadTab
        Protected WithEvents TabReinstallTemplate As Telerik.Web.UI.RadTab
        Protected WithEvents RadTabStripMailTemplates As Telerik.Web.UI.RadTabStrip
        Protected WithEvents TabToolBar1 As Global.Web.Base.TabToolBar
        Protected WithEvents CheckBoxEnableCustomInstallTemplate As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents MailTemplateUserInstall As Global.Web.Base.MailTemplate
        Protected WithEvents MailTemplateAdminInstall As Global.Web.Base.MailTemplate
        Protected WithEvents RecordInformation1 As Global.Web.Base.RecordInformation
        Protected WithEvents PageViewInstallTemplate As Telerik.Web.UI.RadPageView
        Protected WithEvents CheckBoxEnableCustomReinstallTemplate As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents MailTemplateUserReinstall As Global.Web.Base.MailTemplate
        Protected WithEvents MailTemplateAdminReinstall As Global.Web.Base.MailTemplate
        Protected WithEvents PageViewReinstallTemplate As Telerik.Web.UI.RadPageView
        Protected WithEvents RadMultiPageTemplates As Telerik.Web.UI.RadMultiPage
        Protected WithEvents PanelContainer As TCAdmin.SDK.Web.UI.Panel

        Private _gameId As Integer

        ''' <summary>The forms of the templates, each with its type and the check box that enables its kind.</summary>
        Private ReadOnly Property Templates As Tuple(Of Global.Web.Base.MailTemplate, String, CheckBox)()
            Get
                Return {Tuple.Create(Me.MailTemplateUserInstall, "UserInstall", CType(Me.CheckBoxEnableCustomInstallTemplate, CheckBox)),
                    Tuple.Create(Me.MailTemplateAdminInstall, "AdminInstall", CType(Me.CheckBoxEnableCustomInstallTemplate, CheckBox)),
                    Tuple.Create(Me.MailTemplateUserReinstall, "UserReinstall", CType(Me.CheckBoxEnableCustomReinstallTemplate, CheckBox)),
                    Tuple.Create(Me.MailTemplateAdminReinstall, "AdminReinstall", CType(Me.CheckBoxEnableCustomReinstallTemplate, CheckBox))}
            End Get
        End Property

        Protected Overrides Sub OnLoad(e As EventArgs)
            MyBase.OnLoad(e)
            Integer.TryParse(Me.Request.QueryString("gameid"), _gameId)
            If ObjectBase.GetById(Of Game)(_gameId) Is Nothing Then
                Me.PanelContainer.Visible = False
                Return
            End If
            Me.TabToolBar1.ButtonDelete.Visible = False
            For Each entry In Me.Templates
                entry.Item1.SetVariables(CustomMailTemplate.UserVariables.Keys)
            Next
            If Me.IsPostBack Then Return
            For Each entry In Me.Templates
                Dim template As GameMailTemplate = GameMailTemplate.GetTemplate(_gameId, entry.Item2)
                entry.Item1.LoadTemplate(template)
                entry.Item3.Checked = template.Enabled
            Next
            Me.RecordInformation1.LoadRecordInformation(GameMailTemplate.GetTemplate(_gameId, "UserInstall"))
        End Sub

        Private Sub TabToolBar1_ButtonClick(sender As Object, e As Telerik.Web.UI.RadToolBarEventArgs) Handles TabToolBar1.ButtonClick
            If e.Item.Value <> "save" OrElse Not Me.PanelContainer.Visible Then Return
            ' The subjects are required of the enabled kinds only.
            Me.Page.Validate("MailTemplate")
            Dim valid As Boolean = True
            For Each entry In Me.Templates
                For Each validator As BaseValidator In Me.Page.GetValidators("MailTemplate").OfType(Of BaseValidator)().Where(Function(v) v.NamingContainer Is entry.Item1)
                    If Not entry.Item3.Checked Then validator.IsValid = True
                    valid = valid AndAlso validator.IsValid
                Next
            Next
            If Not valid Then Return
            For Each entry In Me.Templates
                Dim template As GameMailTemplate = GameMailTemplate.GetTemplate(_gameId, entry.Item2)
                entry.Item1.SaveTemplate(template)
                template.Enabled = entry.Item3.Checked
                If entry.Item2 = "UserInstall" Then Me.RecordInformation1.SaveRecordInformation(template)
                template.Save()
            Next
            Me.TabToolBar1.ShowInformation("The changes have been saved.")
        End Sub
    End Class
End Namespace
