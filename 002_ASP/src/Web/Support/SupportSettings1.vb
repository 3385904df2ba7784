Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls
Imports TCAdmin.SDK.Objects
Imports TCAdmin.Support.SDK.Objects

Namespace Web.Support
    ''' <summary>
    ''' Code-behind of the support settings form (~/Interface/Support/UserControls/SupportSettings.ascx):
    ''' the General Settings tab (enabled, assign to the first viewer, delete a user's tickets with the
    ''' user, the staff's display name, the days before an answered ticket is closed, with a reminder
    ''' that the auto-close runs as a recurring task), the Global Settings tab (attachments) and the
    ''' Support Departments tab (the grid of departments, with the department form under it: Apply adds
    ''' the department, Delete removes the rows ticked, Cancel clears the form). Save keeps the settings.
    ''' </summary>
    Public Class SupportSettings1
        Inherits TCAdmin.SDK.Web.UI.UserControl

        Protected WithEvents TabSupportSettings As Telerik.Web.UI.RadTab
        Protected WithEvents TabGlobalSettings As Telerik.Web.UI.RadTab
        Protected WithEvents TabSupportCategories As Telerik.Web.UI.RadTab
        Protected WithEvents RadTabStripSupportSettings As Telerik.Web.UI.RadTabStrip
        Protected WithEvents TabToolBar1 As Global.Web.Base.TabToolBar
        Protected WithEvents CheckBoxEnableSupport As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents CheckBoxAssignToFirstViewer As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents CheckBoxDeleteUserTickets As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents LabelDisplayName As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents DropDownlistDisplayName As TCAdmin.SDK.Web.UI.DropDownList
        Protected WithEvents LabelAutoCloseTickets As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents NumericTextBoxAutoCloseTickets As TCAdmin.SDK.Web.UI.NumericTextBox
        Protected WithEvents LabelTeamSpeak3Reminder As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TRRecurringTaskReminder As HtmlTableRow
        Protected WithEvents RecordInformation1 As Global.Web.Base.RecordInformation
        Protected WithEvents PanelGeneralSettingsContainer As TCAdmin.SDK.Web.UI.Panel
        Protected WithEvents PageViewSupportSettings As Telerik.Web.UI.RadPageView
        Protected WithEvents CheckBoxEnableAttachments As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents LabelAllowedExtensions As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxAllowedExtensions As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents LabelMaxUploadSize As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents NumericTextBoxMaxUploadSize As TCAdmin.SDK.Web.UI.NumericTextBox
        Protected WithEvents PanelGlobalSettingsContainer As TCAdmin.SDK.Web.UI.Panel
        Protected WithEvents PageViewGobalSettings As Telerik.Web.UI.RadPageView
        Protected WithEvents GridSupportCategories As Global.Web.Base.Grid
        Protected WithEvents PanelSupportCategoriesContainer As TCAdmin.SDK.Web.UI.Panel
        Protected WithEvents PageViewSupportCategories As Telerik.Web.UI.RadPageView
        Protected WithEvents RadMultiPageSupportSettings As Telerik.Web.UI.RadMultiPage
        Protected WithEvents PanelContainer As TCAdmin.SDK.Web.UI.Panel
        Protected WithEvents RadScriptBlock1 As Telerik.Web.UI.RadScriptBlock

        ''' <summary>Whether Page_Load-style methods are wired by name (the compiled control returns it as SupportAutoEvents): no.</summary>
        Protected autoEventWireupValue As Boolean

        Private _categoryForm As SupportCategoryDetails

        Protected Overrides Sub OnInit(e As EventArgs)
            MyBase.OnInit(e)
            Me.GridSupportCategories.DataSourceAssembly = "TCAdmin.Support.SDK"
            Me.GridSupportCategories.EnableRowSelection = True
            Me.GridSupportCategories.EnableMultiRowSelection = True
            _categoryForm = CType(Me.LoadControl("~/Interface/Support/UserControls/SupportCategoryDetails.ascx"), SupportCategoryDetails)
            _categoryForm.ID = "SupportCategoryDetails1"
            Me.PanelSupportCategoriesContainer.Controls.Add(_categoryForm)
        End Sub

        Protected Overrides Sub OnLoad(e As EventArgs)
            MyBase.OnLoad(e)
            Me.TabToolBar1.ButtonDelete.Visible = False
            If Me.IsPostBack Then Return
            Dim settings As TCAdmin.Support.SDK.Objects.SupportSettings = TCAdmin.Support.SDK.Objects.SupportSettings.GetSettings()
            Me.CheckBoxEnableSupport.Checked = settings.EnableSupport
            Me.CheckBoxAssignToFirstViewer.Checked = settings.AssignToFirstViewer
            Me.CheckBoxDeleteUserTickets.Checked = settings.DeleteUserTickets
            Me.DropDownlistDisplayName.SelectedValue = CInt(settings.DisplayName).ToString()
            Me.NumericTextBoxAutoCloseTickets.Value = settings.AutoCloseTickets
            Me.CheckBoxEnableAttachments.Checked = settings.EnableAttachments
            Me.TextBoxAllowedExtensions.Text = settings.AllowedExtensions
            Me.NumericTextBoxMaxUploadSize.Value = settings.MaxUploadSize
            Me.RecordInformation1.LoadRecordInformation(settings)
        End Sub

        Private Sub TabToolBar1_ButtonClick(sender As Object, e As Telerik.Web.UI.RadToolBarEventArgs) Handles TabToolBar1.ButtonClick
            If e.Item.Value <> "save" Then Return
            Dim settings As TCAdmin.Support.SDK.Objects.SupportSettings = TCAdmin.Support.SDK.Objects.SupportSettings.GetSettings()
            settings.EnableSupport = Me.CheckBoxEnableSupport.Checked
            settings.AssignToFirstViewer = Me.CheckBoxAssignToFirstViewer.Checked
            settings.DeleteUserTickets = Me.CheckBoxDeleteUserTickets.Checked
            settings.DisplayName = CType(CInt(Me.DropDownlistDisplayName.SelectedValue), TCAdmin.Support.SDK.Resources.Objects.UserDisplayName)
            settings.AutoCloseTickets = CInt(If(Me.NumericTextBoxAutoCloseTickets.Value, 0))
            settings.EnableAttachments = Me.CheckBoxEnableAttachments.Checked
            settings.AllowedExtensions = Me.TextBoxAllowedExtensions.Text.Trim()
            settings.MaxUploadSize = CInt(If(Me.NumericTextBoxMaxUploadSize.Value, 0))
            Me.RecordInformation1.SaveRecordInformation(settings)
            settings.Save()
            Me.RecordInformation1.LoadRecordInformation(settings)
            Me.TabToolBar1.ShowInformation("The settings have been saved.")
        End Sub

        ''' <summary>The commands of the department form's buttons.</summary>
        Protected Overrides Function OnBubbleEvent(source As Object, args As EventArgs) As Boolean
            Dim command As CommandEventArgs = TryCast(args, CommandEventArgs)
            If command Is Nothing OrElse Not TypeOf source Is IButtonControl OrElse CType(source, Control).NamingContainer IsNot _categoryForm Then Return False
            Select Case command.CommandName
                Case "Update"
                    Me.Page.Validate("Category")
                    If Not Me.Page.IsValid Then Exit Select
                    Dim category As New SupportCategory With {.Name = _categoryForm.CategoryName, .SubAdminAccess = _categoryForm.SubAdminAccess}
                    category.Save()
                    _categoryForm.Clear()
                Case "Delete"
                    Me.GridSupportCategories.SelectedObjects.ForEach(Sub(c) c.Delete())
                Case "Cancel"
                    _categoryForm.Clear()
            End Select
            Me.RadTabStripSupportSettings.SelectedIndex = 2
            Me.RadMultiPageSupportSettings.SelectedIndex = 2
            Return True
        End Function

        Protected Overrides Sub OnPreRender(e As EventArgs)
            MyBase.OnPreRender(e)
            Me.TRRecurringTaskReminder.Visible = CInt(If(Me.NumericTextBoxAutoCloseTickets.Value, 0)) > 0
        End Sub
    End Class
End Namespace
