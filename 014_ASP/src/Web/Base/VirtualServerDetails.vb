Imports TCAdmin.SDK.Objects

Namespace Web.Base
    ''' <summary>
    ''' Code-behind of the virtual server form (~/Interface/Base/UserControls/VirtualServerDetails.ascx):
    ''' makes a new virtual server on the server of ?serverid=, or edits or deletes the virtual
    ''' server of ?virtualserverid=, whose server must exist. It sets the cores, the datacenter,
    ''' memory and disk space, the user it is given to and its billing.
    ''' </summary>
    Public Class VirtualServerDetails
        Inherits ObjectDetails(Of VirtualServer)

        Protected WithEvents RadAjaxManager1 As Telerik.Web.UI.RadAjaxManagerProxy
        Protected WithEvents TabServerInfo As Telerik.Web.UI.RadTab
        Protected WithEvents RadTabStripServerDetails As Telerik.Web.UI.RadTabStrip
        Protected WithEvents CheckBoxEnabled As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents LabelAffinity As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents VirtualServerAffinity As Global.Web.Base.ServiceAffinity
        Protected WithEvents LabelName As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxServerName As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents LabelDatacenter As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents DropDownListDatacenter As TCAdmin.SDK.Web.UI.DropDownList
        Protected WithEvents CheckBoxDisableVirtualServerUser As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents LabelMemory As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents NumericTextBoxMemory As TCAdmin.SDK.Web.UI.NumericTextBox
        Protected WithEvents LabelDiskSpace As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents NumericTextBoxDiskSpace As TCAdmin.SDK.Web.UI.NumericTextBox
        Protected WithEvents LabelOwnerId As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents UsersServerOwner As Global.Web.Base.Users2
        Protected WithEvents LabelBillingId As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxBillingId As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents LabelBillingStatus As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents DropDownListBillingStatus As TCAdmin.SDK.Web.UI.DropDownList
        Protected WithEvents PageViewServerInformation As Telerik.Web.UI.RadPageView
        Protected WithEvents RadMultiPageServerDetails As Telerik.Web.UI.RadMultiPage

        Private _parent As Server

        Public Sub New()
            MyBase.New("virtualserverid", "~/Interface/Base/VirtualServers.aspx", "Server", "The virtual server has been saved.")
        End Sub

        ''' <summary>The virtual server, and the server it is (or is to be) part of.</summary>
        Protected Overrides Function Find() As Boolean
            Dim id As Integer
            If Me.NewMode Then
                If Integer.TryParse(Me.Request.QueryString("serverid"), id) Then _parent = ObjectBase.GetById(Of Server)(id)
            ElseIf MyBase.Find() Then
                _parent = ObjectBase.GetById(Of Server)(Me.Item.ParentServerId)
            End If
            Return _parent IsNot Nothing
        End Function

        Protected Overrides Function NewItem() As VirtualServer
            Return New VirtualServer With {.ParentServerId = _parent.Id}
        End Function

        Protected Overrides Sub Show(virtualServer As VirtualServer)
            Me.DropDownListDatacenter.DataSource = ObjectBase.GetList(Of Datacenter)()
            Me.DropDownListDatacenter.DataBind()
            SelectValue(Me.DropDownListDatacenter, virtualServer.DatacenterId.ToString())
            SelectValue(Me.DropDownListBillingStatus, CInt(virtualServer.BillingStatus).ToString())
            Me.CheckBoxEnabled.Checked = virtualServer.Enabled
            Me.VirtualServerAffinity.Value = virtualServer.Affinity
            Me.TextBoxServerName.Text = virtualServer.Name
            Me.CheckBoxDisableVirtualServerUser.Checked = virtualServer.DisableVirtualServerUser
            Me.NumericTextBoxMemory.Value = virtualServer.Memory
            Me.NumericTextBoxDiskSpace.Value = virtualServer.DiskSpace
            Me.UsersServerOwner.SelectedValue = virtualServer.OwnerId.ToString()
            Me.TextBoxBillingId.Text = virtualServer.BillingId
        End Sub

        Protected Overrides Sub Fill(virtualServer As VirtualServer)
            virtualServer.Enabled = Me.CheckBoxEnabled.Checked
            virtualServer.Affinity = Me.VirtualServerAffinity.Value
            virtualServer.Name = Me.TextBoxServerName.Text.Trim()
            virtualServer.DatacenterId = ToId(Me.DropDownListDatacenter.SelectedValue)
            virtualServer.DisableVirtualServerUser = Me.CheckBoxDisableVirtualServerUser.Checked
            virtualServer.Memory = CLng(If(Me.NumericTextBoxMemory.Value, 0))
            virtualServer.DiskSpace = CLng(If(Me.NumericTextBoxDiskSpace.Value, 0))
            virtualServer.OwnerId = ToId(Me.UsersServerOwner.SelectedValue)
            virtualServer.BillingId = Me.TextBoxBillingId.Text.Trim()
            virtualServer.BillingStatus = CType(CInt(Me.DropDownListBillingStatus.SelectedValue), TCAdmin.SDK.Resources.Objects.BillingStatus)
        End Sub

        Protected Overrides Sub OnPreRender(e As EventArgs)
            MyBase.OnPreRender(e)
            ' Without the virtual server's account there are no disk and memory quotas.
            Me.NumericTextBoxMemory.Enabled = Not Me.CheckBoxDisableVirtualServerUser.Checked
            Me.NumericTextBoxDiskSpace.Enabled = Not Me.CheckBoxDisableVirtualServerUser.Checked
        End Sub

        Private Shared Sub SelectValue(list As System.Web.UI.WebControls.ListControl, value As String)
            If list.Items.FindByValue(value) IsNot Nothing Then list.SelectedValue = value
        End Sub

        ''' <summary>The id a list's value names; 0 when it names none.</summary>
        Private Shared Function ToId(value As String) As Integer
            Dim id As Integer
            Integer.TryParse(value, id)
            Return id
        End Function
    End Class
End Namespace
