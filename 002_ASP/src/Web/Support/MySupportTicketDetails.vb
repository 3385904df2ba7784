Imports System.Web.UI.HtmlControls
Imports TCAdmin.SDK.Objects
Imports TCAdmin.Support.SDK.Objects
Imports TCAdmin.Support.SDK.Resources.Objects

Namespace Web.Support
    ''' <summary>
    ''' Code-behind of a user's ticket form (~/Interface/Support/UserControls/MySupportTicketDetails.ascx).
    ''' With NewTicketMode it opens a ticket of the signed-in user (department, priority, one of the
    ''' user's services, subject and message) while the support system is enabled, and shows it.
    ''' Without it, it shows the user's ticket of ?ticketid= with its history (the staff named as the
    ''' support settings' DisplayName says); Save posts the reply in the message box. The staff are
    ''' mailed: the one the ticket is assigned to, else the administrators.
    ''' </summary>
    Public Class MySupportTicketDetails
        Inherits TCAdmin.SDK.Web.UI.UserControl

        Protected WithEvents RadAjaxManager1 As Telerik.Web.UI.RadAjaxManagerProxy
        Protected WithEvents TabSupportTicketDetails As Telerik.Web.UI.RadTab
        Protected WithEvents RadTabStripSupportTicketDetails As Telerik.Web.UI.RadTabStrip
        Protected WithEvents TabToolBar1 As Global.Web.Base.TabToolBar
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
        Protected WithEvents PageViewSupportTicketDetails As Telerik.Web.UI.RadPageView
        Protected WithEvents RadMultiPageSupportTicketDetails As Telerik.Web.UI.RadMultiPage
        Protected WithEvents PanelContainer As TCAdmin.SDK.Web.UI.Panel
        Protected WithEvents RadScriptBlock1 As Telerik.Web.UI.RadScriptBlock

        ''' <summary>Set by the create page (before Load): the form opens a new ticket.</summary>
        Public Property NewTicketMode As Boolean

        Protected ReadOnly Property Message_TicketHistory As String = "Ticket History"

        Private _ticket As SupportTicket
        Private _user As User

        Protected Overrides Sub OnLoad(e As EventArgs)
            MyBase.OnLoad(e)
            _user = TCAdmin.SDK.Web.Session.GetCurrentUser()
            If Not Me.NewTicketMode Then
                Dim id As Integer
                If Integer.TryParse(Me.Request.QueryString("ticketid"), id) Then _ticket = ObjectBase.GetById(Of SupportTicket)(id)
                If _ticket Is Nothing OrElse _ticket.UserId <> _user.Id Then
                    Me.PanelContainer.Visible = False
                    Return
                End If
            End If
            Dim newTicket As Boolean = Me.NewTicketMode
            Me.TabToolBar1.ButtonDelete.Visible = False
            Me.TRStatus.Visible = Not newTicket
            SupportTicketDetails.ShowFields(newTicket, {Me.DropDownListDepartment, Me.DropDownListPriority, Me.DropDownListRelatedService, Me.TextBoxSubject, Me.RequiredFieldValidatorSubject},
                {Me.LabelDepartmentDisplay, Me.LabelPriorityDisplay, Me.LabelRelatedServiceDisplay, Me.LabelSubjectDisplay, Me.TRAttachment})
            If newTicket Then
                If Me.IsPostBack Then Return
                SupportTicketDetails.BindDepartments(Me.DropDownListDepartment)
                SupportTicketDetails.ShowServices(Me.DropDownListRelatedService, _user.Id)
                Return
            End If
            ShowTicket()
        End Sub

        Private Sub ShowTicket()
            SupportTicketDetails.ShowTicket(_ticket, Me.LabelDepartmentDisplay, Me.LabelPriorityDisplay, Me.LabelStatusDisplay, Me.LabelSubjectDisplay, Me.RepeaterTicketHistory)
            Dim service As TCAdmin.GameHosting.SDK.Objects.Service = SupportTicketDetails.GetService(_ticket)
            Me.LabelRelatedServiceDisplay.Text = If(service Is Nothing, "None", service.GameShortNameAndConnectionInfo)
        End Sub

        Private Sub TabToolBar1_ButtonClick(sender As Object, e As Telerik.Web.UI.RadToolBarEventArgs) Handles TabToolBar1.ButtonClick
            If Not Me.PanelContainer.Visible OrElse e.Item.Value <> "save" Then Return
            Me.Page.Validate("NewTicket")
            If Not Me.Page.IsValid Then Return
            If Me.NewTicketMode Then
                If Not TCAdmin.Support.SDK.Objects.SupportSettings.GetSettings().EnableSupport Then
                    Me.TabToolBar1.ShowError("The support system is disabled.")
                    Return
                End If
                _ticket = SupportTicketDetails.NewTicket(_user, Me.DropDownListDepartment, Me.DropDownListPriority, Me.DropDownListRelatedService, Me.TextBoxSubject)
            End If
            _ticket.AddReply(_user, Me.TextBoxMessage.Text)
            Dim assignee As User = ObjectBase.GetById(Of User)(_ticket.AssignedTo)
            Dim staff As List(Of User) = If(assignee IsNot Nothing, New List(Of User) From {assignee}, ObjectBase.GetList(Of User)().FindAll(Function(u) u.UserType = UserType.Admin))
            Dim subject As String = SupportTicketDetails.MailSubject(_ticket, If(Me.NewTicketMode, "opened", "replied") & " by " & _user.UserName)
            staff.ForEach(Sub(u) SupportTicket.Notify(u, subject, Me.TextBoxMessage.Text))
            If Me.NewTicketMode Then Me.Response.Redirect("~/Interface/Support/MySupportTicket.aspx?ticketid=" & _ticket.TicketId, True)
            Me.TextBoxMessage.Text = String.Empty
            ShowTicket()
            Me.TabToolBar1.ShowInformation("The reply has been sent.")
        End Sub

        ''' <summary>The name of a reply's writer as the user sees it: the user's own name; a staff member's as the support settings say.</summary>
        Protected Function GetDisplayName(reply As SupportTicketReply) As String
            Dim writer As User = reply.Owner
            If Not reply.IsAdminReply OrElse writer Is Nothing Then Return reply.OwnerFullDisplayName
            Select Case TCAdmin.Support.SDK.Objects.SupportSettings.GetSettings().DisplayName
                Case UserDisplayName.FirstName
                    Return If(String.IsNullOrEmpty(writer.FirstName), writer.UserName, writer.FirstName)
                Case UserDisplayName.UserName
                    Return writer.UserName
                Case UserDisplayName.CompanyName
                    Dim company As String = SystemSettings.GetSettings()("CompanyName")
                    Return If(String.IsNullOrEmpty(company), reply.OwnerFullDisplayName, company)
                Case Else
                    Return reply.OwnerFullDisplayName
            End Select
        End Function

        ''' <summary>Attachments are not kept (the handlers that would serve them are not in the files), so no file has an icon.</summary>
        Protected Function GetFileIcon(fileName As String) As String
            Return String.Empty
        End Function
    End Class
End Namespace
