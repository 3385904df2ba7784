Imports TCAdmin.SDK.Objects
Imports TCAdmin.GameHosting.SDK.Objects

Namespace Web.GameHosting
    ''' <summary>
    ''' Code-behind of the game service's actions (~/Interface/GameHosting/UserControls/ServiceActions.ascx)
    ''' on its home's Actions tab: for the service of ?serviceid=, each link opens its panel and the
    ''' panel's button does the work: change the advanced settings (startup, priority, affinity), the
    ''' slots, the owner or the billing information, suspend (stops it; it is not started while
    ''' suspended) or enable it, delete it (stops it and removes its folder) or detach it (the record
    ''' goes, the folder stays); reinstall and move lead to their pages. The custom actions are the
    ''' game's custom action scripts that the user's type may run, each a link to the execute script
    ''' page that runs it. The e-mail and permission repair actions, and a deletion at a later time,
    ''' are not offered here.
    ''' </summary>
    Public Class ServiceActions
        Inherits TCAdmin.SDK.Web.UI.UserControl

        Protected WithEvents PlaceHolderSendEmail As TCAdmin.SDK.Web.UI.PlaceHolder
        Protected WithEvents LabelSendEmail As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents DropDownListEmailTemplates As TCAdmin.SDK.Web.UI.DropDownList
        Protected WithEvents LinkButtonSendEmail As TCAdmin.SDK.Web.UI.LinkButton
        Protected WithEvents PlaceHolderSuspendEnable As TCAdmin.SDK.Web.UI.PlaceHolder
        Protected WithEvents TRSuspendService As System.Web.UI.HtmlControls.HtmlTableRow
        Protected WithEvents LinkButtonSuspendService As TCAdmin.SDK.Web.UI.LinkButton
        Protected WithEvents LabelSuspendDescription As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TRBelowSuspendService As System.Web.UI.HtmlControls.HtmlTableRow
        Protected WithEvents TREnableService As System.Web.UI.HtmlControls.HtmlTableRow
        Protected WithEvents LinkButtonEnableService As TCAdmin.SDK.Web.UI.LinkButton
        Protected WithEvents LabelEnableDescription As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TRBelowEnableService As System.Web.UI.HtmlControls.HtmlTableRow
        Protected WithEvents PlaceHolderAdvancedSettings As TCAdmin.SDK.Web.UI.PlaceHolder
        Protected WithEvents LinkButtonAdvancedSettings As TCAdmin.SDK.Web.UI.LinkButton
        Protected WithEvents LabelAdvancedSettings As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents PanelAdvancedSettings As TCAdmin.SDK.Web.UI.Panel
        Protected WithEvents LabelStartup As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents DropDownListServiceStartup As TCAdmin.SDK.Web.UI.DropDownList
        Protected WithEvents LabelPriority As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents DropDownListServicePriority As TCAdmin.SDK.Web.UI.DropDownList
        Protected WithEvents TRAffinity As System.Web.UI.HtmlControls.HtmlTableRow
        Protected WithEvents LabelAffinity As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents ServiceAffinity As Global.Web.Base.ServiceAffinity
        Protected WithEvents ButtonChangeAdvancedSettings As TCAdmin.SDK.Web.UI.Button
        Protected WithEvents PlaceHolderChangeSlots As TCAdmin.SDK.Web.UI.PlaceHolder
        Protected WithEvents LinkButtonChangeSlots As TCAdmin.SDK.Web.UI.LinkButton
        Protected WithEvents LabelChangeSlotsHint As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents PanelChangeSlots As TCAdmin.SDK.Web.UI.Panel
        Protected WithEvents LabelSlots As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents NumericTextBoxSlots As TCAdmin.SDK.Web.UI.NumericTextBox
        Protected WithEvents LabelPackageSlots As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents RadioButtonPublic As TCAdmin.SDK.Web.UI.RadioButton
        Protected WithEvents RadioButtonPrivate As TCAdmin.SDK.Web.UI.RadioButton
        Protected WithEvents ButtonChangeSlots As TCAdmin.SDK.Web.UI.Button
        Protected WithEvents PlaceHolderChangeOwner As TCAdmin.SDK.Web.UI.PlaceHolder
        Protected WithEvents LinkButtonChangeOwner As TCAdmin.SDK.Web.UI.LinkButton
        Protected WithEvents LabelChangeOwnerHint As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents PanelChangeOwner As TCAdmin.SDK.Web.UI.Panel
        Protected WithEvents LabelChangeOwner As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents UsersServiceOwner As Global.Web.Base.Users2
        Protected WithEvents ButtonChangeOwner As TCAdmin.SDK.Web.UI.Button
        Protected WithEvents PlaceHolderSetBillindInfo As TCAdmin.SDK.Web.UI.PlaceHolder
        Protected WithEvents LinkButtonSetBillingInfo As TCAdmin.SDK.Web.UI.LinkButton
        Protected WithEvents LabelSetBillingInfoHint As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents PanelSetBillingInfo As TCAdmin.SDK.Web.UI.Panel
        Protected WithEvents LabelBillingId As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxBillingId As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents LabelBillingStatus As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents DropDownListBillingStatus As TCAdmin.SDK.Web.UI.DropDownList
        Protected WithEvents ButtonSetBillingInfo As TCAdmin.SDK.Web.UI.Button
        Protected WithEvents PlaceHolderReinstall As TCAdmin.SDK.Web.UI.PlaceHolder
        Protected WithEvents HyperLinkReinstall As TCAdmin.SDK.Web.UI.HyperLink
        Protected WithEvents LabelReinstallHint As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents PlaceHolderRepairPermissions As TCAdmin.SDK.Web.UI.PlaceHolder
        Protected WithEvents LinkButtonRepairPermissions As TCAdmin.SDK.Web.UI.LinkButton
        Protected WithEvents LabelRepairPermissionsHint As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents PlaceHolderMoveService As TCAdmin.SDK.Web.UI.PlaceHolder
        Protected WithEvents TRMoveService As System.Web.UI.HtmlControls.HtmlTableRow
        Protected WithEvents HyperLinkMove As TCAdmin.SDK.Web.UI.HyperLink
        Protected WithEvents LabelMoveHint As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TRBelowMoveService As System.Web.UI.HtmlControls.HtmlTableRow
        Protected WithEvents PlaceHolderDeleteService As TCAdmin.SDK.Web.UI.PlaceHolder
        Protected WithEvents LinkButtonDeleteService As TCAdmin.SDK.Web.UI.LinkButton
        Protected WithEvents LabelDeleteHint As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents PanelDeleteSchedule As TCAdmin.SDK.Web.UI.Panel
        Protected WithEvents LabelScheduleDeletion As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents RadioButtonDeleteNow As TCAdmin.SDK.Web.UI.RadioButton
        Protected WithEvents RadioButtonDeleteTime As TCAdmin.SDK.Web.UI.RadioButton
        Protected WithEvents LabelDeleteTime As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents DateTimeDeletionTime As Global.Web.Base.DateTimePicker
        Protected WithEvents ButtonDeleteService As TCAdmin.SDK.Web.UI.Button
        Protected WithEvents PlaceHolderDetachService As TCAdmin.SDK.Web.UI.PlaceHolder
        Protected WithEvents LinkButtonDetachService As TCAdmin.SDK.Web.UI.LinkButton
        Protected WithEvents LabelDetachHint As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents PanelDetachService As TCAdmin.SDK.Web.UI.Panel
        Protected WithEvents LabelDetachWarning As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents ButtonDetachService As TCAdmin.SDK.Web.UI.Button
        Protected WithEvents PlaceHolderCustomActions As TCAdmin.SDK.Web.UI.PlaceHolder
        Protected WithEvents RepeaterCustomActions As System.Web.UI.WebControls.Repeater
        Protected WithEvents Message1 As TCAdmin.SDK.Web.UI.Message

        Private _service As Service

        ''' <summary>The panels the links open, by link.</summary>
        Private ReadOnly Property Panels As Dictionary(Of TCAdmin.SDK.Web.UI.LinkButton, TCAdmin.SDK.Web.UI.Panel)
            Get
                Return New Dictionary(Of TCAdmin.SDK.Web.UI.LinkButton, TCAdmin.SDK.Web.UI.Panel) From {
                    {LinkButtonAdvancedSettings, PanelAdvancedSettings}, {LinkButtonChangeSlots, PanelChangeSlots}, {LinkButtonChangeOwner, PanelChangeOwner},
                    {LinkButtonSetBillingInfo, PanelSetBillingInfo}, {LinkButtonDeleteService, PanelDeleteSchedule}, {LinkButtonDetachService, PanelDetachService}}
            End Get
        End Property

        Protected Overrides Sub OnInit(e As EventArgs)
            MyBase.OnInit(e)
            For Each link As TCAdmin.SDK.Web.UI.LinkButton In Me.Panels.Keys
                AddHandler link.Click, AddressOf Me.OpenPanel
            Next
        End Sub

        Protected Overrides Sub OnLoad(e As EventArgs)
            MyBase.OnLoad(e)
            _service = Service.GetSelectedService()
            Me.Visible = _service IsNot Nothing
            If _service Is Nothing Then Return
            Me.HyperLinkReinstall.NavigateUrl = String.Format(Me.HyperLinkReinstall.NavigateUrl, _service.Id)
            Me.HyperLinkMove.NavigateUrl = String.Format(Me.HyperLinkMove.NavigateUrl, _service.Id)
            If Not Me.IsPostBack Then BindCustomActions()
        End Sub

        ''' <summary>The game's scripts run as custom actions, for the user's type (the mods here have no scripts of their own).</summary>
        Private Sub BindCustomActions()
            Dim user As User = TCAdmin.SDK.Web.Session.GetCurrentUser()
            Dim gameId As Integer = _service.GameId
            Me.RepeaterCustomActions.DataSource = ObjectBase.GetList(Of GameScript)().FindAll(
                Function(s) s.GameId = gameId AndAlso s.ServiceEvent = TCAdmin.GameHosting.SDK.Resources.Objects.ServiceEvent.CustomAction AndAlso
                    (user.UserType = UserType.Admin OrElse (user.UserType = UserType.SubAdmin AndAlso s.SubAdminAccess) OrElse
                     (user.UserType = UserType.Reseller AndAlso s.ResellerAccess) OrElse (user.UserType = UserType.User AndAlso s.UserAccess))).
                OrderBy(Function(s) s.ExecutionOrder).Select(Function(s) New With {.ScriptId = s.Id, .ModId = 0, .Name = If(String.IsNullOrEmpty(s.Name), s.Description, s.Name),
                    .Description = s.Description, .CustomPrompt = s.CustomPrompt, .PromptVariables = s.PromptVariables}).ToList()
            Me.RepeaterCustomActions.DataBind()
        End Sub

        Private Sub OpenPanel(sender As Object, e As EventArgs)
            Me.Panels(DirectCast(sender, TCAdmin.SDK.Web.UI.LinkButton)).Visible = True
            Me.DropDownListServiceStartup.SelectedValue = CInt(_service.Startup).ToString()
            Me.DropDownListServicePriority.SelectedValue = CInt(_service.Priority).ToString()
            Me.ServiceAffinity.Value = _service.Affinity
            Me.NumericTextBoxSlots.Value = _service.Slots
            Me.RadioButtonPrivate.Checked = _service.Private
            Me.RadioButtonPublic.Checked = Not _service.Private
            Me.UsersServiceOwner.SelectedValue = _service.UserId.ToString()
            Me.UsersServiceOwner.DataBind()
            Me.TextBoxBillingId.Text = _service.BillingId
            Me.DropDownListBillingStatus.SelectedValue = CInt(_service.BillingStatus).ToString()
        End Sub

        Private Sub ButtonChangeAdvancedSettings_Click(sender As Object, e As EventArgs) Handles ButtonChangeAdvancedSettings.Click
            _service.Startup = CType(CInt(Me.DropDownListServiceStartup.SelectedValue), TCAdmin.SDK.Resources.Objects.ServiceStartup)
            _service.Priority = CType(CInt(Me.DropDownListServicePriority.SelectedValue), TCAdmin.SDK.Resources.Objects.ProcessPriorityClass)
            _service.Affinity = Me.ServiceAffinity.Value
            _service.Save()
            Me.Message1.ShowInformation("The advanced settings have been changed.")
        End Sub

        Private Sub ButtonChangeSlots_Click(sender As Object, e As EventArgs) Handles ButtonChangeSlots.Click
            _service.Slots = CInt(If(Me.NumericTextBoxSlots.Value, 0))
            _service.Private = Me.RadioButtonPrivate.Checked
            _service.Save()
            Me.Message1.ShowInformation("The slots have been changed.")
        End Sub

        Private Sub ButtonChangeOwner_Click(sender As Object, e As EventArgs) Handles ButtonChangeOwner.Click
            Dim id As Integer
            Dim owner As User = If(Integer.TryParse(Me.UsersServiceOwner.SelectedValue, id), ObjectBase.GetById(Of User)(id), Nothing)
            If owner Is Nothing Then
                Me.Message1.ShowError("Select the owner.")
                Return
            End If
            _service.UserId = owner.Id
            _service.Save()
            Me.Message1.ShowInformation("The owner has been changed.")
        End Sub

        Private Sub ButtonSetBillingInfo_Click(sender As Object, e As EventArgs) Handles ButtonSetBillingInfo.Click
            _service.BillingId = Me.TextBoxBillingId.Text.Trim()
            _service.BillingStatus = CType(CInt(Me.DropDownListBillingStatus.SelectedValue), TCAdmin.SDK.Resources.Objects.BillingStatus)
            _service.Save()
            Me.Message1.ShowInformation("The billing information has been saved.")
        End Sub

        Private Sub LinkButtonSuspendService_Click(sender As Object, e As EventArgs) Handles LinkButtonSuspendService.Click
            _service.Stop()
            _service.Suspended = True
            _service.Save()
        End Sub

        Private Sub LinkButtonEnableService_Click(sender As Object, e As EventArgs) Handles LinkButtonEnableService.Click
            _service.Suspended = False
            _service.Save()
        End Sub

        Private Sub ButtonDeleteService_Click(sender As Object, e As EventArgs) Handles ButtonDeleteService.Click
            _service.Delete()
            Me.Response.Redirect("~/Interface/GameHosting/GameServers.aspx", True)
        End Sub

        Private Sub ButtonDetachService_Click(sender As Object, e As EventArgs) Handles ButtonDetachService.Click
            DirectCast(_service, ObjectBase).Delete()
            Me.Response.Redirect("~/Interface/GameHosting/GameServers.aspx", True)
        End Sub

        ''' <summary>A custom action's link (nothing to do when it loads).</summary>
        Protected Sub CustomActionLoad(sender As Object, e As EventArgs)
        End Sub

        ''' <summary>A custom action runs its script on the execute script page.</summary>
        Protected Sub ExecuteCustomAction(sender As Object, e As EventArgs)
            Dim ids As String() = DirectCast(sender, TCAdmin.SDK.Web.UI.LinkButton).CommandArgument.Split("|"c)
            Me.Response.Redirect(String.Format("~/Interface/GameHosting/ServiceExecuteScript.aspx?serviceid={0}&scriptid={1}&modid={2}", _service.Id, ids(0), ids(1)), True)
        End Sub

        Protected Overrides Sub OnPreRender(e As EventArgs)
            MyBase.OnPreRender(e)
            If _service Is Nothing Then Return
            Me.PlaceHolderSendEmail.Visible = False
            Me.PlaceHolderRepairPermissions.Visible = False
            Me.RadioButtonDeleteTime.Visible = False
            Me.DateTimeDeletionTime.Visible = False
            Me.TRSuspendService.Visible = Not _service.Suspended
            Me.TRBelowSuspendService.Visible = Not _service.Suspended
            Me.TREnableService.Visible = _service.Suspended
            Me.TRBelowEnableService.Visible = _service.Suspended
        End Sub
    End Class
End Namespace
