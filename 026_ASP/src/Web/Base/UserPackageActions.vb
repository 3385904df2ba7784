Imports System.Web.UI.HtmlControls
Imports TCAdmin.SDK.Objects
Imports TCAdmin.SDK.Resources.Objects

Namespace Web.Base
    ''' <summary>
    ''' Code-behind of the user package actions (~/Interface/Base/UserControls/UserPackageActions.ascx),
    ''' on the Actions tab of the user package home: send the package's user a mail template (the
    ''' reseller package's own template chosen first), suspend an active package, enable a suspended one,
    ''' delete it (back to its user's packages). The "all" actions act on the package's related
    ''' services too; those belong to the hosting modules, and the base store holds none.
    ''' </summary>
    Public Class UserPackageActions
        Inherits TCAdmin.SDK.Web.UI.UserControl

        Protected WithEvents RadAjaxManager1 As Telerik.Web.UI.RadAjaxManagerProxy
        Protected WithEvents LabelSendEmail As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents DropDownListEmailTemplates As TCAdmin.SDK.Web.UI.DropDownList
        Protected WithEvents LinkButtonSendEmail As TCAdmin.SDK.Web.UI.LinkButton
        Protected WithEvents PlaceHolderSendEmail As TCAdmin.SDK.Web.UI.PlaceHolder
        Protected WithEvents LinkButtonSuspendUserPackage As TCAdmin.SDK.Web.UI.LinkButton
        Protected WithEvents LabelSuspendDescription As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TRUserPackageSuspendUserPackage As HtmlTableRow
        Protected WithEvents TRBelowUserPackageSuspendUserPackage As HtmlTableRow
        Protected WithEvents LinkButtonSuspendAll As TCAdmin.SDK.Web.UI.LinkButton
        Protected WithEvents LabelSuspendAllDescription As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TRUserPackageSuspendAll As HtmlTableRow
        Protected WithEvents TRBelowUserPackageSuspendAll As HtmlTableRow
        Protected WithEvents PlaceHolderActive As TCAdmin.SDK.Web.UI.PlaceHolder
        Protected WithEvents LinkButtonEnableUserPackage As TCAdmin.SDK.Web.UI.LinkButton
        Protected WithEvents LabelEnableDescription As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TRUserPackageEnableUserPackage As HtmlTableRow
        Protected WithEvents TRBelowUserPackageEnableUserPackage As HtmlTableRow
        Protected WithEvents LinkButtonEnableAll As TCAdmin.SDK.Web.UI.LinkButton
        Protected WithEvents LabelEnableAllDescription As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TRUserPackageEnableAll As HtmlTableRow
        Protected WithEvents TRBelowUserPackageEnableAll As HtmlTableRow
        Protected WithEvents PlaceHolderInactive As TCAdmin.SDK.Web.UI.PlaceHolder
        Protected WithEvents LinkButtonDelete As TCAdmin.SDK.Web.UI.LinkButton
        Protected WithEvents LabelDeleteDescription As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents LabelDeleteDescription2 As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TRUserPackageDelete As HtmlTableRow
        Protected WithEvents TRBelowUserPackageDelete As HtmlTableRow
        Protected WithEvents PlaceHolderDelete As TCAdmin.SDK.Web.UI.PlaceHolder
        Protected WithEvents Message1 As TCAdmin.SDK.Web.UI.Message

        Private _userPackage As UserPackage

        Protected Overrides Sub OnLoad(e As EventArgs)
            MyBase.OnLoad(e)
            _userPackage = UserSelection.GetSelectedUserPackage()
            Me.Visible = _userPackage IsNot Nothing
            If _userPackage Is Nothing OrElse Me.IsPostBack Then Return
            Me.DropDownListEmailTemplates.DataSource = ObjectBase.GetList(Of CustomMailTemplate)().FindAll(Function(t) t.Enabled)
            Me.DropDownListEmailTemplates.DataBind()
            Dim package As Package = ObjectBase.GetById(Of Package)(_userPackage.PackageId)
            If package IsNot Nothing AndAlso Me.DropDownListEmailTemplates.Items.FindByValue(package.MailTemplateId.ToString()) IsNot Nothing Then Me.DropDownListEmailTemplates.SelectedValue = package.MailTemplateId.ToString()
        End Sub

        Private Sub LinkButtonSendEmail_Click(sender As Object, e As EventArgs) Handles LinkButtonSendEmail.Click
            Dim id As Integer
            Integer.TryParse(Me.DropDownListEmailTemplates.SelectedValue, id)
            Dim template As CustomMailTemplate = ObjectBase.GetById(Of CustomMailTemplate)(id)
            Dim user As User = If(_userPackage Is Nothing, Nothing, ObjectBase.GetById(Of User)(_userPackage.UserId))
            If user Is Nothing OrElse template Is Nothing Then Return
            Try
                If template.Send(user) Then Me.Message1.ShowInformation("The e-mail has been sent.")
            Catch ex As Exception
                Me.Message1.ShowError("The e-mail could not be sent: " & ex.Message)
            End Try
        End Sub

        Private Sub SetStatus(status As PackageStatus, message As String)
            If _userPackage Is Nothing Then Return
            _userPackage.Status = status
            _userPackage.Save()
            Me.Message1.ShowInformation(message)
        End Sub

        Private Sub LinkButtonSuspendUserPackage_Click(sender As Object, e As EventArgs) Handles LinkButtonSuspendUserPackage.Click, LinkButtonSuspendAll.Click
            SetStatus(PackageStatus.Suspended, "The package has been suspended.")
        End Sub

        Private Sub LinkButtonEnableUserPackage_Click(sender As Object, e As EventArgs) Handles LinkButtonEnableUserPackage.Click, LinkButtonEnableAll.Click
            SetStatus(PackageStatus.Active, "The package has been enabled.")
        End Sub

        Private Sub LinkButtonDelete_Click(sender As Object, e As EventArgs) Handles LinkButtonDelete.Click
            If _userPackage Is Nothing Then Return
            _userPackage.Delete()
            Me.Response.Redirect("~/Interface/Base/UserPackages.aspx?userid=" & _userPackage.UserId, True)
        End Sub

        ''' <summary>Offers what the package's status allows (the place holders show only to the users they name).</summary>
        Protected Overrides Sub OnPreRender(e As EventArgs)
            MyBase.OnPreRender(e)
            If _userPackage Is Nothing Then Return
            ' The send row shows when there is a template to send.
            Me.PlaceHolderSendEmail.Visible = Me.PlaceHolderSendEmail.Visible AndAlso Me.DropDownListEmailTemplates.Items.Count > 0
            Dim active As Boolean = _userPackage.Status = PackageStatus.Active
            For Each row As HtmlTableRow In {TRUserPackageSuspendUserPackage, TRBelowUserPackageSuspendUserPackage, TRUserPackageSuspendAll, TRBelowUserPackageSuspendAll}
                row.Visible = active
            Next
            For Each row As HtmlTableRow In {TRUserPackageEnableUserPackage, TRBelowUserPackageEnableUserPackage, TRUserPackageEnableAll, TRBelowUserPackageEnableAll}
                row.Visible = Not active
            Next
        End Sub
    End Class
End Namespace
