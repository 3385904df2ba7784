Imports TCAdmin.SDK.Objects

''' <summary>
''' Code-behind of the server IP form (~/Interface/Base/UserControls/ServerIpDetails.ascx): an IP
''' address of the server of ?serverid=. With NewServerIpMode it adds one; without it, it edits or
''' deletes the server's IP of ?ipaddress=. A server has an address once.
''' </summary>
Public Class ServerIpDetails
    Inherits TCAdmin.SDK.Web.UI.UserControl

    Protected WithEvents TabServerIpInfo As Telerik.Web.UI.RadTab
    Protected WithEvents RadTabStripServerIpDetails As Telerik.Web.UI.RadTabStrip
    Protected WithEvents TabToolBar1 As Global.Web.Base.TabToolBar
    Protected WithEvents LabelServer As TCAdmin.SDK.Web.UI.Label
    Protected WithEvents LabelServerDisplay As TCAdmin.SDK.Web.UI.Label
    Protected WithEvents LabelIpAddress As TCAdmin.SDK.Web.UI.Label
    Protected WithEvents TextBoxIpAddress As TCAdmin.SDK.Web.UI.TextBox
    Protected WithEvents RequiredFieldValidatorIpAddress As TCAdmin.SDK.Web.UI.RequiredFieldValidator
    Protected WithEvents RegularExpressionValidatorIpAddress As TCAdmin.SDK.Web.UI.RegularExpressionValidator
    Protected WithEvents RecordInformation1 As Global.Web.Base.RecordInformation
    Protected WithEvents PageViewServerIpInformation As Telerik.Web.UI.RadPageView
    Protected WithEvents RadMultiPageServerIpDetails As Telerik.Web.UI.RadMultiPage
    Protected WithEvents PanelContainer As TCAdmin.SDK.Web.UI.Panel

    ''' <summary>Set by the create page (before Load): the form adds an IP.</summary>
    Public Property NewServerIpMode As Boolean

    Private _server As Server
    Private _ip As ServerIp

    Private ReadOnly Property ListUrl As String
        Get
            Return "~/Interface/Base/ServerIps.aspx?serverid=" & _server.Id
        End Get
    End Property

    Protected Overrides Sub OnLoad(e As EventArgs)
        MyBase.OnLoad(e)
        Dim id As Integer
        If Integer.TryParse(Me.Request.QueryString("serverid"), id) Then _server = ObjectBase.GetById(Of Server)(id)
        If _server IsNot Nothing AndAlso Not Me.NewServerIpMode Then _ip = ServerIp.GetServerIp(_server.Id, Me.Request.QueryString("ipaddress"))
        If _server Is Nothing OrElse (_ip Is Nothing AndAlso Not Me.NewServerIpMode) Then
            Me.PanelContainer.Visible = False
            Return
        End If
        Me.TabToolBar1.ButtonDelete.Visible = Not Me.NewServerIpMode
        Me.LabelServerDisplay.Text = _server.Name
        If Me.IsPostBack Then Return
        Dim ip As ServerIp = If(_ip, New ServerIp())
        Me.TextBoxIpAddress.Text = ip.IpAddress
        Me.RecordInformation1.LoadRecordInformation(ip)
    End Sub

    Private Sub TabToolBar1_ButtonClick(sender As Object, e As Telerik.Web.UI.RadToolBarEventArgs) Handles TabToolBar1.ButtonClick
        If Not Me.PanelContainer.Visible Then Return
        Select Case e.Item.Value
            Case "save"
                Save()
            Case "delete"
                If _ip IsNot Nothing Then _ip.Delete()
                Me.Response.Redirect(Me.ListUrl, True)
            Case "cancel"
                Me.Response.Redirect(Me.ListUrl, True)
        End Select
    End Sub

    Private Sub Save()
        Me.Page.Validate("ServerIp")
        If Not Me.Page.IsValid Then Return
        Dim address As String = Me.TextBoxIpAddress.Text.Trim()
        Dim holder As ServerIp = ServerIp.GetServerIp(_server.Id, address)
        If holder IsNot Nothing AndAlso (_ip Is Nothing OrElse holder.Id <> _ip.Id) Then
            Me.TabToolBar1.ShowError("The server already has the IP address " & address & ".")
            Return
        End If
        Dim ip As ServerIp = If(_ip, New ServerIp With {.ServerId = _server.Id})
        Dim changed As Boolean = ip.IpAddress <> address
        ip.IpAddress = address
        Me.RecordInformation1.SaveRecordInformation(ip)
        ip.Save()
        If Me.NewServerIpMode OrElse changed Then Me.Response.Redirect(Me.ListUrl, True)
        Me.TabToolBar1.ShowInformation("The server IP has been saved.")
    End Sub
End Class
