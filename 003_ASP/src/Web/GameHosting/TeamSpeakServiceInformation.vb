Imports TCAdmin.SDK.Objects
Imports TCAdmin.GameHosting.SDK.Objects

Namespace Web.GameHosting
    ''' <summary>
    ''' Code-behind of the voice service's information (~/Interface/GameHosting/UserControls/TeamSpeakServiceInformation.ascx)
    ''' on its home page: the voice service of ?tsid= and ?port= (nothing is drawn when there is
    ''' none): its owner (a link to the user for an administrator), id, connection info and status,
    ''' and start, restart and stop through the voice server program; its actions on the Actions tab.
    ''' </summary>
    Public Class TeamSpeakServiceInformation
        Inherits TCAdmin.SDK.Web.UI.UserControl

        Protected WithEvents RadAjaxManagerProxy1 As Telerik.Web.UI.RadAjaxManagerProxy
        Protected WithEvents TabServiceInfo As Telerik.Web.UI.RadTab
        Protected WithEvents TabServiceActions As Telerik.Web.UI.RadTab
        Protected WithEvents RadTabStripTeamSpeakServiceHome As Telerik.Web.UI.RadTabStrip
        Protected WithEvents LabelOwnerId As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents LabelOwnerIdDisplay As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents HyperLinkOwnerIdDisplay As TCAdmin.SDK.Web.UI.HyperLink
        Protected WithEvents PlaceHolderOwnerInfo As TCAdmin.SDK.Web.UI.PlaceHolder
        Protected WithEvents LabelUniqueId As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents LabelUniqueIdDisplay As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents PlaceHolderUniqueId As TCAdmin.SDK.Web.UI.PlaceHolder
        Protected WithEvents LabelConnectionInfo As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents LabelConnectionInfoDisplay As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents HyperLinkConnectionInfoDisplay As TCAdmin.SDK.Web.UI.HyperLink
        Protected WithEvents LabelWebAdmin As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents HyperLinkWebAdmin As TCAdmin.SDK.Web.UI.HyperLink
        Protected WithEvents PlaceHolderWebAdmin As TCAdmin.SDK.Web.UI.PlaceHolder
        Protected WithEvents LabelServiceStatus As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents LabelServiceStatusDisplay As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents ImageStart As TCAdmin.SDK.Web.UI.Image
        Protected WithEvents LabelStart As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents LinkButtonStart As TCAdmin.SDK.Web.UI.LinkButton
        Protected WithEvents Image1 As TCAdmin.SDK.Web.UI.Image
        Protected WithEvents LabelRestart As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents LinkButtonRestart As TCAdmin.SDK.Web.UI.LinkButton
        Protected WithEvents Image2 As TCAdmin.SDK.Web.UI.Image
        Protected WithEvents LabelStop As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents LinkButtonStop As TCAdmin.SDK.Web.UI.LinkButton
        Protected WithEvents TRServiceCommands As System.Web.UI.HtmlControls.HtmlTableRow
        Protected WithEvents RecordInformation1 As Global.Web.Base.RecordInformation
        Protected WithEvents ButtonSaveService As TCAdmin.SDK.Web.UI.Button
        Protected WithEvents Message1 As TCAdmin.SDK.Web.UI.Message
        Protected WithEvents PanelServiceInfo As TCAdmin.SDK.Web.UI.Panel
        Protected WithEvents PageViewServiceInfo As Telerik.Web.UI.RadPageView
        Protected WithEvents PlaceHolderActions As TCAdmin.SDK.Web.UI.PlaceHolder
        Protected WithEvents PanelActions As TCAdmin.SDK.Web.UI.Panel
        Protected WithEvents PageViewServiceActions As Telerik.Web.UI.RadPageView
        Protected WithEvents RadMultiPageServiceHome As Telerik.Web.UI.RadMultiPage
        Protected WithEvents PanelContainer As TCAdmin.SDK.Web.UI.Panel

        Private _service As TeamSpeakService

        Protected Overrides Sub OnInit(e As EventArgs)
            MyBase.OnInit(e)
            Me.PlaceHolderActions.Controls.Add(Me.LoadControl("~/Interface/GameHosting/UserControls/TeamSpeakServiceActions.ascx"))
        End Sub

        Protected Overrides Sub OnLoad(e As EventArgs)
            MyBase.OnLoad(e)
            _service = FindService(Me.Request.QueryString("tsid") & "|" & Me.Request.QueryString("port"))
            If _service Is Nothing Then
                Me.PanelContainer.Visible = False
                Return
            End If
            If Not Me.IsPostBack Then Me.RecordInformation1.LoadRecordInformation(_service)
        End Sub

        Protected Overrides Sub OnPreRender(e As EventArgs)
            MyBase.OnPreRender(e)
            If _service Is Nothing Then Return
            Dim owner As User = ObjectBase.GetById(Of User)(_service.UserId)
            Dim current As User = TCAdmin.SDK.Web.Session.GetCurrentUser()
            Dim ownerName As String = If(owner Is Nothing, String.Empty, owner.UserName)
            Dim linkOwner As Boolean = owner IsNot Nothing AndAlso current IsNot Nothing AndAlso Global.Web.Base.UserSelection.IsAdministrator(current)
            Me.HyperLinkOwnerIdDisplay.Visible = linkOwner
            Me.HyperLinkOwnerIdDisplay.Text = ownerName
            If linkOwner Then Me.HyperLinkOwnerIdDisplay.NavigateUrl = "~/Interface/Base/UserHome.aspx?userid=" & owner.Id
            Me.LabelOwnerIdDisplay.Visible = Not linkOwner
            Me.LabelOwnerIdDisplay.Text = ownerName
            Me.LabelUniqueIdDisplay.Text = _service.Id.ToString()
            Me.LabelConnectionInfoDisplay.Visible = True
            Me.LabelConnectionInfoDisplay.Text = _service.ConnectionInfo
            Dim server As TeamSpeakServer = _service.TeamSpeakServer
            Me.PlaceHolderWebAdmin.Visible = server IsNot Nothing AndAlso server.WebPort > 0
            If Me.PlaceHolderWebAdmin.Visible Then
                Me.HyperLinkWebAdmin.NavigateUrl = String.Format("http://{0}:{1}/", server.Hostname, server.WebPort)
                Me.HyperLinkWebAdmin.Text = Me.HyperLinkWebAdmin.NavigateUrl
            End If
            Me.LabelServiceStatusDisplay.Text = GetStatus(_service)
        End Sub

        Protected Sub LinkButtonClick(sender As Object, e As EventArgs)
            If _service Is Nothing Then Return
            Dim command As String = DirectCast(sender, TCAdmin.SDK.Web.UI.LinkButton).CommandName
            If Execute(command, _service) Then
                Me.Message1.ShowInformation(String.Format("{0}: done.", command))
            Else
                Me.Message1.ShowError(String.Format("{0}: the voice server is not there.", command))
            End If
        End Sub

        Private Sub ButtonSaveService_Click(sender As Object, e As EventArgs) Handles ButtonSaveService.Click
            If _service Is Nothing Then Return
            Me.RecordInformation1.SaveRecordInformation(_service)
            _service.Save()
        End Sub
    End Class
End Namespace
