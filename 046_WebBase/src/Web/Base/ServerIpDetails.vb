Imports TCAdmin.SDK.Objects

''' <summary>
''' Code-behind of the server IP form (~/Interface/Base/UserControls/ServerIpDetails.ascx): an IP
''' address of the server of ?serverid=. With NewMode it adds one; without it, it edits or deletes
''' the server's IP of ?ipaddress=. A server has an address once; the list of its IPs is the list
''' the form goes back to, also when an address is changed.
''' </summary>
Public Class ServerIpDetails
    Inherits Global.Web.Base.ObjectDetails(Of ServerIp)

    Protected WithEvents TabServerIpInfo As Telerik.Web.UI.RadTab
    Protected WithEvents RadTabStripServerIpDetails As Telerik.Web.UI.RadTabStrip
    Protected WithEvents LabelServer As TCAdmin.SDK.Web.UI.Label
    Protected WithEvents LabelServerDisplay As TCAdmin.SDK.Web.UI.Label
    Protected WithEvents LabelIpAddress As TCAdmin.SDK.Web.UI.Label
    Protected WithEvents TextBoxIpAddress As TCAdmin.SDK.Web.UI.TextBox
    Protected WithEvents RequiredFieldValidatorIpAddress As TCAdmin.SDK.Web.UI.RequiredFieldValidator
    Protected WithEvents RegularExpressionValidatorIpAddress As TCAdmin.SDK.Web.UI.RegularExpressionValidator
    Protected WithEvents CustomValidatorIpAddress As System.Web.UI.WebControls.CustomValidator
    Protected WithEvents PageViewServerIpInformation As Telerik.Web.UI.RadPageView
    Protected WithEvents RadMultiPageServerIpDetails As Telerik.Web.UI.RadMultiPage

    Private _server As Server
    Private _changed As Boolean

    Public Sub New()
        MyBase.New("ipaddress", "~/Interface/Base/ServerIps.aspx", "ServerIp", "The server IP has been saved.")
    End Sub

    Protected Overrides ReadOnly Property ListUrl As String
        Get
            Return MyBase.ListUrl & "?serverid=" & _server.Id
        End Get
    End Property

    Protected Overrides Function Find() As Boolean
        Dim id As Integer
        If Integer.TryParse(Me.Request.QueryString("serverid"), id) Then _server = ObjectBase.GetById(Of Server)(id)
        If _server Is Nothing Then Return False
        Me.LabelServerDisplay.Text = _server.Name
        If Not Me.NewMode Then Me.Item = ServerIp.GetServerIp(_server.Id, Me.Request.QueryString("ipaddress"))
        Return Me.NewMode OrElse Me.Item IsNot Nothing
    End Function

    Protected Overrides Function NewItem() As ServerIp
        Return New ServerIp With {.ServerId = _server.Id}
    End Function

    Protected Overrides Sub Show(item As ServerIp)
        Me.TextBoxIpAddress.Text = item.IpAddress
    End Sub

    Protected Overrides Sub Fill(item As ServerIp)
        _changed = item.IpAddress <> Me.TextBoxIpAddress.Text.Trim()
        item.IpAddress = Me.TextBoxIpAddress.Text.Trim()
    End Sub

    Protected Overrides Sub Saved(item As ServerIp)
        If _changed Then Me.Response.Redirect(Me.ListUrl, True)
    End Sub

    ''' <summary>An address the server already has (as another of its IPs) is refused.</summary>
    Private Sub CustomValidatorIpAddress_ServerValidate(source As Object, args As System.Web.UI.WebControls.ServerValidateEventArgs) Handles CustomValidatorIpAddress.ServerValidate
        Dim holder As ServerIp = ServerIp.GetServerIp(_server.Id, args.Value.Trim())
        args.IsValid = holder Is Nothing OrElse (Me.Item IsNot Nothing AndAlso holder.Id = Me.Item.Id)
    End Sub
End Class
