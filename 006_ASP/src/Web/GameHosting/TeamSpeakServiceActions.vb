Imports TCAdmin.SDK.Objects
Imports TCAdmin.GameHosting.SDK.Objects
Imports TCAdmin.GameHosting.SDK.TeamSpeak

Namespace Web.GameHosting
    ''' <summary>
    ''' Code-behind of the voice service's actions (~/Interface/GameHosting/UserControls/TeamSpeakServiceActions.ascx)
    ''' on its home: for the voice service of ?tsid= and ?port=, each link opens its panel and the
    ''' panel's button does the work: change the slots, the owner or the billing information,
    ''' suspend (stops it) or enable it, reinstall it (a new virtual server on the same port, with
    ''' no users, tokens or bans), delete it with its virtual server, or detach it (the record goes,
    ''' the virtual server stays). The snapshots, permission reset and e-mail actions, and a deletion
    ''' at a later time, are not offered here.
    ''' </summary>
    Public Class TeamSpeakServiceActions
        Inherits TCAdmin.SDK.Web.UI.UserControl

        Protected WithEvents LabelSendEmail As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents DropDownListEmailTemplates As TCAdmin.SDK.Web.UI.DropDownList
        Protected WithEvents LinkButtonSendEmail As TCAdmin.SDK.Web.UI.LinkButton
        Protected WithEvents PlaceHolderSendEmail As TCAdmin.SDK.Web.UI.PlaceHolder
        Protected WithEvents LinkButtonCreateSnapShot As TCAdmin.SDK.Web.UI.LinkButton
        Protected WithEvents LabelCreateSnapShot As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents LabelCreateSnapShotMax As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TRCreateSnapShot As System.Web.UI.HtmlControls.HtmlTableRow
        Protected WithEvents TRBelowCreateSnapShot As System.Web.UI.HtmlControls.HtmlTableRow
        Protected WithEvents PlaceHolderCreateSnapShot As TCAdmin.SDK.Web.UI.PlaceHolder
        Protected WithEvents LinkButtonRestoreSnapShot As TCAdmin.SDK.Web.UI.LinkButton
        Protected WithEvents LabelRestoreSnapShot As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents LabelSnapShot As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents DropDownListSnapShots As TCAdmin.SDK.Web.UI.DropDownList
        Protected WithEvents ButtonRestoreSnapShot As TCAdmin.SDK.Web.UI.Button
        Protected WithEvents PanelRestoreSnapshot As TCAdmin.SDK.Web.UI.Panel
        Protected WithEvents TRRestoreSnapShot As System.Web.UI.HtmlControls.HtmlTableRow
        Protected WithEvents TRBelowRestoreSnapShot As System.Web.UI.HtmlControls.HtmlTableRow
        Protected WithEvents PlaceHolderRestoreSnapShot As TCAdmin.SDK.Web.UI.PlaceHolder
        Protected WithEvents LinkButtonPermReset As TCAdmin.SDK.Web.UI.LinkButton
        Protected WithEvents LabelPermReset As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TRPermReset As System.Web.UI.HtmlControls.HtmlTableRow
        Protected WithEvents TRBelowPermReset As System.Web.UI.HtmlControls.HtmlTableRow
        Protected WithEvents PlaceHolderPermReset As TCAdmin.SDK.Web.UI.PlaceHolder
        Protected WithEvents LinkButtonSuspendService As TCAdmin.SDK.Web.UI.LinkButton
        Protected WithEvents LabelSuspendDescription As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TRSuspendService As System.Web.UI.HtmlControls.HtmlTableRow
        Protected WithEvents TRBelowSuspendService As System.Web.UI.HtmlControls.HtmlTableRow
        Protected WithEvents LinkButtonEnableService As TCAdmin.SDK.Web.UI.LinkButton
        Protected WithEvents LabelEnableDescription As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TREnableService As System.Web.UI.HtmlControls.HtmlTableRow
        Protected WithEvents TRBelowEnableService As System.Web.UI.HtmlControls.HtmlTableRow
        Protected WithEvents PlaceHolderSuspendEnable As TCAdmin.SDK.Web.UI.PlaceHolder
        Protected WithEvents LinkButtonChangeSlots As TCAdmin.SDK.Web.UI.LinkButton
        Protected WithEvents LabelChangeSlotsHint As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents LabelSlots As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents NumericTextBoxSlots As TCAdmin.SDK.Web.UI.NumericTextBox
        Protected WithEvents LabelPackageSlots As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents ButtonChangeSlots As TCAdmin.SDK.Web.UI.Button
        Protected WithEvents PanelChangeSlots As TCAdmin.SDK.Web.UI.Panel
        Protected WithEvents PlaceHolderChangeSlots As TCAdmin.SDK.Web.UI.PlaceHolder
        Protected WithEvents LinkButtonChangeOwner As TCAdmin.SDK.Web.UI.LinkButton
        Protected WithEvents LabelChangeOwnerHint As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents LabelChangeOwner As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents UsersServiceOwner As Global.Web.Base.Users2
        Protected WithEvents ButtonChangeOwner As TCAdmin.SDK.Web.UI.Button
        Protected WithEvents PanelChangeOwner As TCAdmin.SDK.Web.UI.Panel
        Protected WithEvents PlaceHolderChangeOwner As TCAdmin.SDK.Web.UI.PlaceHolder
        Protected WithEvents LinkButtonSetBillingInfo As TCAdmin.SDK.Web.UI.LinkButton
        Protected WithEvents LabelSetBillingInfoHint As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents LabelBillingId As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxBillingId As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents LabelBillingStatus As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents DropDownListBillingStatus As TCAdmin.SDK.Web.UI.DropDownList
        Protected WithEvents ButtonSetBillingInfo As TCAdmin.SDK.Web.UI.Button
        Protected WithEvents PanelSetBillingInfo As TCAdmin.SDK.Web.UI.Panel
        Protected WithEvents PlaceHolderSetBillindInfo As TCAdmin.SDK.Web.UI.PlaceHolder
        Protected WithEvents LinkButtonReinstall As TCAdmin.SDK.Web.UI.LinkButton
        Protected WithEvents LabelReinstallTeamSpeak As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents LabelServerName As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxServerName As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents LabelWelcomeMessage As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxWelcomeMessage As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents LabelPrivatePassword As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxPrivatePassword As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents TRPrivatePassword As System.Web.UI.HtmlControls.HtmlTableRow
        Protected WithEvents ButtonReinstall As TCAdmin.SDK.Web.UI.Button
        Protected WithEvents PanelReinstallService As TCAdmin.SDK.Web.UI.Panel
        Protected WithEvents PlaceHolderReinstall As TCAdmin.SDK.Web.UI.PlaceHolder
        Protected WithEvents LinkButtonDeleteService As TCAdmin.SDK.Web.UI.LinkButton
        Protected WithEvents LabelDeleteHint As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents LabelScheduleDeletion As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents RadioButtonDeleteNow As TCAdmin.SDK.Web.UI.RadioButton
        Protected WithEvents RadioButtonDeleteTime As TCAdmin.SDK.Web.UI.RadioButton
        Protected WithEvents LabelDeleteTime As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents DateTimeDeletionTime As Global.Web.Base.DateTimePicker
        Protected WithEvents ButtonDeleteService As TCAdmin.SDK.Web.UI.Button
        Protected WithEvents PanelDeleteSchedule As TCAdmin.SDK.Web.UI.Panel
        Protected WithEvents PlaceHolderDeleteService As TCAdmin.SDK.Web.UI.PlaceHolder
        Protected WithEvents LinkButtonDetachService As TCAdmin.SDK.Web.UI.LinkButton
        Protected WithEvents LabelDetachHint As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents LabelDetachWarning As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents ButtonDetachService As TCAdmin.SDK.Web.UI.Button
        Protected WithEvents PanelDetachService As TCAdmin.SDK.Web.UI.Panel
        Protected WithEvents PlaceHolderDetachService As TCAdmin.SDK.Web.UI.PlaceHolder
        Protected WithEvents Message1 As TCAdmin.SDK.Web.UI.Message

        Private _service As TeamSpeakService

        ''' <summary>The panels the links open, by link.</summary>
        Private ReadOnly Property Panels As Dictionary(Of TCAdmin.SDK.Web.UI.LinkButton, TCAdmin.SDK.Web.UI.Panel)
            Get
                Return New Dictionary(Of TCAdmin.SDK.Web.UI.LinkButton, TCAdmin.SDK.Web.UI.Panel) From {
                    {LinkButtonChangeSlots, PanelChangeSlots}, {LinkButtonChangeOwner, PanelChangeOwner}, {LinkButtonSetBillingInfo, PanelSetBillingInfo},
                    {LinkButtonReinstall, PanelReinstallService}, {LinkButtonDeleteService, PanelDeleteSchedule}, {LinkButtonDetachService, PanelDetachService}}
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
            _service = FindService(Me.Request.QueryString("tsid") & "|" & Me.Request.QueryString("port"))
            Me.Visible = _service IsNot Nothing
        End Sub

        Private Sub OpenPanel(sender As Object, e As EventArgs)
            Dim panel As TCAdmin.SDK.Web.UI.Panel = Me.Panels(DirectCast(sender, TCAdmin.SDK.Web.UI.LinkButton))
            panel.Visible = True
            Me.NumericTextBoxSlots.Value = _service.Slots
            Me.UsersServiceOwner.SelectedValue = _service.UserId.ToString()
            Me.UsersServiceOwner.DataBind()
            Me.TextBoxBillingId.Text = _service.BillingId
            If Me.DropDownListBillingStatus.Items.FindByValue(If(_service.BillingStatus, String.Empty)) IsNot Nothing Then Me.DropDownListBillingStatus.SelectedValue = _service.BillingStatus
            Me.TextBoxServerName.Text = _service.Name
        End Sub

        Private Sub ButtonChangeSlots_Click(sender As Object, e As EventArgs) Handles ButtonChangeSlots.Click
            _service.Slots = CInt(If(Me.NumericTextBoxSlots.Value, 0))
            _service.Save()
            Dim server As VirtualVoiceServer = _service.VirtualServer
            If server IsNot Nothing Then
                server.Slots = _service.Slots
                server.Save()
            End If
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
            _service.BillingStatus = Me.DropDownListBillingStatus.SelectedValue
            _service.Save()
            Me.Message1.ShowInformation("The billing information has been saved.")
        End Sub

        Private Sub LinkButtonSuspendService_Click(sender As Object, e As EventArgs) Handles LinkButtonSuspendService.Click
            Execute("Stop", _service)
            _service.Suspended = True
            _service.Save()
        End Sub

        Private Sub LinkButtonEnableService_Click(sender As Object, e As EventArgs) Handles LinkButtonEnableService.Click
            _service.Suspended = False
            _service.Save()
        End Sub

        Private Sub ButtonReinstall_Click(sender As Object, e As EventArgs) Handles ButtonReinstall.Click
            VoiceServerHost.Delete(_service.TeamSpeakId, _service.Port)
            _service.Name = Me.TextBoxServerName.Text.Trim()
            _service.Create()
            Me.Message1.ShowInformation("The Teamspeak server has been reinstalled.")
        End Sub

        Private Sub ButtonDeleteService_Click(sender As Object, e As EventArgs) Handles ButtonDeleteService.Click
            _service.Delete()
            Me.Response.Redirect("~/Interface/GameHosting/VoiceServers.aspx", True)
        End Sub

        Private Sub ButtonDetachService_Click(sender As Object, e As EventArgs) Handles ButtonDetachService.Click
            _service.Detach()
            Me.Response.Redirect("~/Interface/GameHosting/VoiceServers.aspx", True)
        End Sub

        Protected Overrides Sub OnPreRender(e As EventArgs)
            MyBase.OnPreRender(e)
            If _service Is Nothing Then Return
            Me.PlaceHolderSendEmail.Visible = False
            Me.PlaceHolderCreateSnapShot.Visible = False
            Me.PlaceHolderRestoreSnapShot.Visible = False
            Me.PlaceHolderPermReset.Visible = False
            Me.RadioButtonDeleteTime.Visible = False
            Me.DateTimeDeletionTime.Visible = False
            Me.TRSuspendService.Visible = Not _service.Suspended
            Me.TRBelowSuspendService.Visible = Not _service.Suspended
            Me.TREnableService.Visible = _service.Suspended
            Me.TRBelowEnableService.Visible = _service.Suspended
        End Sub
    End Class
End Namespace
