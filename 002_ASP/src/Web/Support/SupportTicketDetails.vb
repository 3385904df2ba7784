Imports System.Web.UI.HtmlControls
Imports TCAdmin.SDK.Objects
Imports TCAdmin.Support.SDK.Objects
Imports TCAdmin.Support.SDK.Resources.Objects

Namespace Web.Support
    ''' <summary>
    ''' Code-behind of the staff's ticket form (~/Interface/Support/UserControls/SupportTicketDetails.ascx).
    ''' With NewTicketMode it opens a ticket for the user chosen (department, priority, related service
    ''' of that user, subject and the first message), mails the user and shows the ticket. Without it,
    ''' it shows the ticket of ?ticketid= with its history: Save posts the reply in the message box
    ''' (the user is mailed), Add Note keeps a private note, Save Options changes the department,
    ''' priority, status (Closed closes it), related service, subject and whom it is assigned to (the
    ''' new assignee, or the user of a ticket closed, is mailed), Delete deletes it. With the support
    ''' settings' AssignToFirstViewer, the first staff member who opens an unassigned ticket gets it.
    ''' </summary>
    Public Class SupportTicketDetails
        Inherits TCAdmin.SDK.Web.UI.UserControl

        Protected WithEvents RadAjaxManager1 As Telerik.Web.UI.RadAjaxManagerProxy
        Protected WithEvents TabSupportTicketDetails As Telerik.Web.UI.RadTab
        Protected WithEvents TabSupportTicketNotes As Telerik.Web.UI.RadTab
        Protected WithEvents TabSupportTicketOptions As Telerik.Web.UI.RadTab
        Protected WithEvents RadTabStripSupportTicketDetails As Telerik.Web.UI.RadTabStrip
        Protected WithEvents TabToolBar1 As Global.Web.Base.TabToolBar
        Protected WithEvents LabelTicketUser As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents UsersTicketUser As Global.Web.Base.Users2
        Protected WithEvents TRTicketUser As HtmlTableRow
        Protected WithEvents LabelDepartment As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents DropDownListDepartment As TCAdmin.SDK.Web.UI.DropDownList
        Protected WithEvents LabelDepartmentDisplay As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents LabelPriority As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents DropDownListPriority As TCAdmin.SDK.Web.UI.DropDownList
        Protected WithEvents LabelPriorityDisplay As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents LabelStatus As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents LabelStatusDisplay As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TRStatus As HtmlTableRow
        Protected WithEvents LabelRelatedService As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents DropDownListRelatedService As TCAdmin.SDK.Web.UI.DropDownList
        Protected WithEvents LabelRelatedServiceDisplay As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents HyperLinkRelatedService As TCAdmin.SDK.Web.UI.HyperLink
        Protected WithEvents LabelSubject As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxSubject As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents RequiredFieldValidatorSubject As TCAdmin.SDK.Web.UI.RequiredFieldValidator
        Protected WithEvents LabelSubjectDisplay As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents LabelMessage As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxMessage As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents RequiredFieldValidatorMessage As TCAdmin.SDK.Web.UI.RequiredFieldValidator
        Protected WithEvents TRMessage As HtmlTableRow
        Protected WithEvents LabelAttachment As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents FileUploadAttachment As System.Web.UI.WebControls.FileUpload
        Protected WithEvents LabelAttachmentLimits As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TRAttachment As HtmlTableRow
        Protected WithEvents RepeaterTicketHistory As System.Web.UI.WebControls.Repeater
        Protected WithEvents PanelDetailsContainer As TCAdmin.SDK.Web.UI.Panel
        Protected WithEvents PageViewSupportTicketDetails As Telerik.Web.UI.RadPageView
        Protected WithEvents LabelPrivateNote As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxPrivateNote As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents RequiredFieldValidatorPrivateNote As TCAdmin.SDK.Web.UI.RequiredFieldValidator
        Protected WithEvents TRPrivateNote As HtmlTableRow
        Protected WithEvents RepeaterTicketNotes As System.Web.UI.WebControls.Repeater
        Protected WithEvents PanelNotesContainer As TCAdmin.SDK.Web.UI.Panel
        Protected WithEvents PageViewSupportTicketNotes As Telerik.Web.UI.RadPageView
        Protected WithEvents LabelOptionsDepartment As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents DropDownListOptionsDepartment As TCAdmin.SDK.Web.UI.DropDownList
        Protected WithEvents LabelOptionsPriority As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents DropDownListOptionsPriority As TCAdmin.SDK.Web.UI.DropDownList
        Protected WithEvents LabelOptionsStatus As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents DropDownListOptionsStatus As TCAdmin.SDK.Web.UI.DropDownList
        Protected WithEvents LabelOptionsRelatedService As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents DropDownListOptionsRelatedService As TCAdmin.SDK.Web.UI.DropDownList
        Protected WithEvents LabelOptionsSubject As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxOptionsSubject As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents RequiredFieldValidatorOptionsSubject As TCAdmin.SDK.Web.UI.RequiredFieldValidator
        Protected WithEvents LabelAssignedTo As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents UsersAssignedTo As Global.Web.Base.Users2
        Protected WithEvents PageViewSupportTicketOptions As Telerik.Web.UI.RadPageView
        Protected WithEvents RadMultiPageSupportTicketDetails As Telerik.Web.UI.RadMultiPage
        Protected WithEvents PanelContainer As TCAdmin.SDK.Web.UI.Panel
        Protected WithEvents RadScriptBlock1 As Telerik.Web.UI.RadScriptBlock

        Private Const ListUrl As String = "~/Interface/Support/SupportTickets.aspx"

        ''' <summary>Set by the create page (before Load): the form opens a new ticket.</summary>
        Public Property NewTicketMode As Boolean

        Protected ReadOnly Property Message_TicketHistory As String = "Ticket History"
        Protected ReadOnly Property Message_TicketNotes As String = "Private Notes"

        Private _ticket As SupportTicket
        Private _user As User

        Protected Overrides Sub OnInit(e As EventArgs)
            MyBase.OnInit(e)
            Me.TabToolBar1.AddButton("Add Note", "AddNote", "TabToolBarSaveButton")
            Me.TabToolBar1.AddButton("Save Options", "EditOptions", "TabToolBarSaveButton")
        End Sub

        Protected Overrides Sub OnLoad(e As EventArgs)
            MyBase.OnLoad(e)
            _user = TCAdmin.SDK.Web.Session.GetCurrentUser()
            If Not Me.NewTicketMode Then
                Dim id As Integer
                If Integer.TryParse(Me.Request.QueryString("ticketid"), id) Then _ticket = ObjectBase.GetById(Of SupportTicket)(id)
                If _ticket Is Nothing OrElse Not SupportTickets1.CanHandle(_user, _ticket) Then
                    Me.PanelContainer.Visible = False
                    Return
                End If
            End If
            Dim newTicket As Boolean = Me.NewTicketMode
            Me.TRTicketUser.Visible = newTicket
            Me.TRStatus.Visible = Not newTicket
            Me.TabSupportTicketNotes.Visible = Not newTicket
            Me.TabSupportTicketOptions.Visible = Not newTicket
            Me.PageViewSupportTicketNotes.Visible = Not newTicket
            Me.PageViewSupportTicketOptions.Visible = Not newTicket
            Me.TabToolBar1.ToolBar.Items.FindItemByValue("AddNote").Visible = Not newTicket
            Me.TabToolBar1.ToolBar.Items.FindItemByValue("EditOptions").Visible = Not newTicket
            Me.TabToolBar1.ButtonDelete.Visible = Not newTicket
            ShowFields(newTicket, {Me.DropDownListDepartment, Me.DropDownListPriority, Me.DropDownListRelatedService, Me.TextBoxSubject, Me.RequiredFieldValidatorSubject},
                {Me.LabelDepartmentDisplay, Me.LabelPriorityDisplay, Me.LabelSubjectDisplay, Me.TRAttachment})
            If newTicket Then
                If Not Me.IsPostBack Then BindDepartments(Me.DropDownListDepartment)
                Return
            End If
            If Not Me.IsPostBack Then
                Dim settings As TCAdmin.Support.SDK.Objects.SupportSettings = TCAdmin.Support.SDK.Objects.SupportSettings.GetSettings()
                If settings.AssignToFirstViewer AndAlso _ticket.AssignedTo = 0 Then
                    _ticket.AssignedTo = _user.Id
                    _ticket.Save()
                End If
                LoadOptions()
            End If
            ShowTicket()
        End Sub

        ''' <summary>The ticket's fields, history and notes as shown (after any change of this request).</summary>
        Private Sub ShowTicket()
            ShowTicket(_ticket, Me.LabelDepartmentDisplay, Me.LabelPriorityDisplay, Me.LabelStatusDisplay, Me.LabelSubjectDisplay, Me.RepeaterTicketHistory)
            Dim service As TCAdmin.GameHosting.SDK.Objects.Service = GetService(_ticket)
            Me.LabelRelatedServiceDisplay.Visible = service Is Nothing
            Me.LabelRelatedServiceDisplay.Text = If(_ticket.RelatedService.Length = 0, "None", "#" & _ticket.RelatedService)
            Me.HyperLinkRelatedService.Visible = service IsNot Nothing
            If service IsNot Nothing Then
                Me.HyperLinkRelatedService.Text = service.GameShortNameAndConnectionInfo
                Me.HyperLinkRelatedService.NavigateUrl = "~/Interface/GameHosting/ServiceHome.aspx?serviceid=" & service.UniqueServiceId
            End If
            Me.RepeaterTicketNotes.DataSource = _ticket.GetReplies(True)
            Me.RepeaterTicketNotes.Visible = True
            Me.RepeaterTicketNotes.DataBind()
        End Sub

        Private Sub LoadOptions()
            BindDepartments(Me.DropDownListOptionsDepartment)
            ' A department or service since deleted (or none) is not among the choices.
            If Me.DropDownListOptionsDepartment.Items.FindByValue(_ticket.SupportCategoryId.ToString()) IsNot Nothing Then Me.DropDownListOptionsDepartment.SelectedValue = _ticket.SupportCategoryId.ToString()
            Me.DropDownListOptionsPriority.SelectedValue = CInt(_ticket.Priority).ToString()
            Me.DropDownListOptionsStatus.SelectedValue = CInt(_ticket.Status).ToString()
            ShowServices(Me.DropDownListOptionsRelatedService, _ticket.UserId)
            If Me.DropDownListOptionsRelatedService.Items.FindByValue(_ticket.RelatedService) IsNot Nothing Then Me.DropDownListOptionsRelatedService.SelectedValue = _ticket.RelatedService
            Me.TextBoxOptionsSubject.Text = _ticket.Subject
            Me.UsersAssignedTo.DataBind()
            ' The staff only, after a first choice of no one: the ticket is not assigned.
            Dim list As TCAdmin.SDK.Web.UI.AdvancedDropDownList = CType(Me.UsersAssignedTo.FindControl("AdvancedDropDownList1"), Global.Web.Base.AdvancedDropDownList).DropDownList
            For Each item As System.Web.UI.WebControls.ListItem In list.Items.Cast(Of System.Web.UI.WebControls.ListItem)().ToList()
                Dim staff As User = ObjectBase.GetById(Of User)(CInt(item.Value))
                If staff Is Nothing OrElse Not SupportTicket.IsStaff(staff) Then list.Items.Remove(item)
            Next
            list.Items.Insert(0, New System.Web.UI.WebControls.ListItem(String.Empty, "0"))
            Me.UsersAssignedTo.SelectedValue = _ticket.AssignedTo.ToString()
        End Sub

        ''' <summary>A new ticket offers the services of the user chosen (the picker is bound in its own Load).</summary>
        Protected Overrides Sub OnPreRender(e As EventArgs)
            MyBase.OnPreRender(e)
            If Me.NewTicketMode Then ShowServices(Me.DropDownListRelatedService, SelectedUserId())
        End Sub

        Private Function SelectedUserId() As Integer
            Dim id As Integer
            Integer.TryParse(Me.UsersTicketUser.SelectedValue, id)
            Return id
        End Function

        Private Sub TabToolBar1_ButtonClick(sender As Object, e As Telerik.Web.UI.RadToolBarEventArgs) Handles TabToolBar1.ButtonClick
            If Not Me.PanelContainer.Visible Then Return
            Select Case e.Item.Value
                Case "save"
                    If Me.NewTicketMode Then CreateTicket() Else Reply()
                Case "AddNote"
                    Me.Page.Validate("TicketNotes")
                    If Not Me.Page.IsValid Then Return
                    _ticket.AddNote(_user, Me.TextBoxPrivateNote.Text)
                    Me.TextBoxPrivateNote.Text = String.Empty
                    Me.TabToolBar1.ShowInformation("The note has been added.")
                Case "EditOptions"
                    SaveOptions()
                Case "delete"
                    _ticket.Delete()
                    Me.Response.Redirect(ListUrl, True)
                    Return
            End Select
            If _ticket IsNot Nothing Then ShowTicket()
        End Sub

        Private Sub CreateTicket()
            Me.Page.Validate("NewTicket")
            Dim owner As User = ObjectBase.GetById(Of User)(SelectedUserId())
            If Not Me.Page.IsValid Then Return
            If owner Is Nothing Then
                Me.TabToolBar1.ShowError("Select the user.")
                Return
            End If
            Dim ticket As SupportTicket = NewTicket(owner, Me.DropDownListDepartment, Me.DropDownListPriority, Me.DropDownListRelatedService, Me.TextBoxSubject)
            ticket.AddReply(_user, Me.TextBoxMessage.Text)
            SupportTicket.Notify(owner, MailSubject(ticket, "opened"), Me.TextBoxMessage.Text)
            Me.Response.Redirect("~/Interface/Support/SupportTicket.aspx?ticketid=" & ticket.TicketId, True)
        End Sub

        Private Sub Reply()
            Me.Page.Validate("NewTicket")
            If Not Me.Page.IsValid Then Return
            _ticket.AddReply(_user, Me.TextBoxMessage.Text)
            SupportTicket.Notify(ObjectBase.GetById(Of User)(_ticket.UserId), MailSubject(_ticket, "answered"), Me.TextBoxMessage.Text)
            Me.TextBoxMessage.Text = String.Empty
            Me.DropDownListOptionsStatus.SelectedValue = CInt(_ticket.Status).ToString()
            Me.TabToolBar1.ShowInformation("The reply has been sent.")
        End Sub

        Private Sub SaveOptions()
            Me.Page.Validate("TicketOptions")
            If Not Me.Page.IsValid Then Return
            Dim wasClosed As Boolean = _ticket.IsClosed
            Dim categoryId As Integer
            Integer.TryParse(Me.DropDownListOptionsDepartment.SelectedValue, categoryId)
            _ticket.SupportCategoryId = categoryId
            _ticket.Priority = CType(CInt(Me.DropDownListOptionsPriority.SelectedValue), SupportTicketPriority)
            _ticket.Status = CType(CInt(Me.DropDownListOptionsStatus.SelectedValue), SupportTicketStatus)
            _ticket.RelatedService = Me.DropDownListOptionsRelatedService.SelectedValue
            _ticket.Subject = Me.TextBoxOptionsSubject.Text.Trim()
            Dim wasAssignedTo As Integer = _ticket.AssignedTo
            _ticket.AssignedTo = CInt(Me.UsersAssignedTo.SelectedValue)
            _ticket.Save()
            If _ticket.AssignedTo <> wasAssignedTo AndAlso _ticket.AssignedTo <> _user.Id Then SupportTicket.Notify(ObjectBase.GetById(Of User)(_ticket.AssignedTo), MailSubject(_ticket, "assigned to you"), _ticket.Subject)
            If _ticket.IsClosed AndAlso Not wasClosed Then SupportTicket.Notify(ObjectBase.GetById(Of User)(_ticket.UserId), MailSubject(_ticket, "closed"), _ticket.Subject)
            Me.TabToolBar1.ShowInformation("The ticket has been saved.")
        End Sub

        ''' <summary>Shows the fields of a new ticket's form (editors) or those of a ticket shown (displays; the attachment row is never shown).</summary>
        Friend Shared Sub ShowFields(newTicket As Boolean, editors As System.Web.UI.Control(), displays As System.Web.UI.Control())
            For Each control As System.Web.UI.Control In editors
                control.Visible = newTicket
            Next
            For Each control As System.Web.UI.Control In displays
                control.Visible = Not newTicket AndAlso Not TypeOf control Is HtmlTableRow
            Next
        End Sub

        ''' <summary>Shows the ticket's department, priority, status and subject, and its history.</summary>
        Friend Shared Sub ShowTicket(ticket As SupportTicket, department As TCAdmin.SDK.Web.UI.Label, priority As TCAdmin.SDK.Web.UI.Label, status As TCAdmin.SDK.Web.UI.Label, subject As TCAdmin.SDK.Web.UI.Label, history As System.Web.UI.WebControls.Repeater)
            department.Text = ticket.Department
            priority.Text = ticket.Priority.ToString()
            status.Text = ticket.Status.ToString()
            subject.Text = ticket.Subject
            history.DataSource = ticket.GetReplies(False)
            history.Visible = True
            history.DataBind()
        End Sub

        ''' <summary>A new ticket of the owner from the form's fields, saved (its first message is added by the caller).</summary>
        Friend Shared Function NewTicket(owner As User, department As System.Web.UI.WebControls.ListControl, priority As System.Web.UI.WebControls.ListControl, service As System.Web.UI.WebControls.ListControl, subject As System.Web.UI.WebControls.TextBox) As SupportTicket
            Dim categoryId As Integer
            Integer.TryParse(department.SelectedValue, categoryId)
            Dim ticket As New SupportTicket With {.UserId = owner.Id, .SupportCategoryId = categoryId, .Priority = CType(CInt(priority.SelectedValue), SupportTicketPriority),
                .RelatedService = service.SelectedValue, .Subject = subject.Text.Trim(), .Status = SupportTicketStatus.Open}
            ticket.Save()
            Return ticket
        End Function

        ''' <summary>The subject of a mail about the ticket: "Ticket #1 answered: subject".</summary>
        Friend Shared Function MailSubject(ticket As SupportTicket, what As String) As String
            Return "Ticket #" & ticket.TicketId & " " & what & ": " & ticket.Subject
        End Function

        Friend Shared Sub BindDepartments(list As System.Web.UI.WebControls.ListControl)
            list.DataSource = ObjectBase.GetList(Of SupportCategory)()
            list.DataBind()
        End Sub

        ''' <summary>Lists the user's game services (value: the service's id) after a choice of none, keeping the choice made.</summary>
        Friend Shared Sub ShowServices(list As System.Web.UI.WebControls.ListControl, userId As Integer)
            Dim chosen As String = list.SelectedValue
            list.Items.Clear()
            list.Items.Add(New System.Web.UI.WebControls.ListItem("None", String.Empty))
            For Each service As TCAdmin.GameHosting.SDK.Objects.Service In ObjectBase.GetList(Of TCAdmin.GameHosting.SDK.Objects.Service)().FindAll(Function(s) s.UserId = userId AndAlso userId <> 0)
                list.Items.Add(New System.Web.UI.WebControls.ListItem(service.GameShortNameAndConnectionInfo, service.UniqueServiceId.ToString()))
            Next
            If list.Items.FindByValue(chosen) IsNot Nothing Then list.SelectedValue = chosen
        End Sub

        ''' <summary>The ticket's related service, or Nothing (none, or since deleted).</summary>
        Friend Shared Function GetService(ticket As SupportTicket) As TCAdmin.GameHosting.SDK.Objects.Service
            Dim id As Integer
            Return If(Integer.TryParse(ticket.RelatedService, id), ObjectBase.GetById(Of TCAdmin.GameHosting.SDK.Objects.Service)(id), Nothing)
        End Function

        ''' <summary>Attachments are not kept (the handlers that would serve them are not in the files), so no file has an icon.</summary>
        Protected Function GetFileIcon(fileName As String) As String
            Return String.Empty
        End Function
    End Class
End Namespace
