Imports TCAdmin.SDK.Objects

Namespace Web.Base
    ''' <summary>
    ''' Code-behind of the virtual server form (~/Interface/Base/UserControls/VirtualServerDetails.ascx):
    ''' with NewVirtualServerMode it creates a virtual server on the server of ?serverid=; without
    ''' it, it edits (or deletes) the virtual server of ?virtualserverid=. It sets the cores, the
    ''' datacenter, memory and disk space, the user it is given to and its billing.
    ''' </summary>
    Public Class VirtualServerDetails
        Inherits TCAdmin.SDK.Web.UI.UserControl

        Protected WithEvents RadAjaxManager1 As Telerik.Web.UI.RadAjaxManagerProxy
        Protected WithEvents TabServerInfo As Telerik.Web.UI.RadTab
        Protected WithEvents RadTabStripServerDetails As Telerik.Web.UI.RadTabStrip
        Protected WithEvents TabToolBar1 As Global.Web.Base.TabToolBar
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
        Protected WithEvents RecordInformation1 As Global.Web.Base.RecordInformation
        Protected WithEvents PageViewServerInformation As Telerik.Web.UI.RadPageView
        Protected WithEvents RadMultiPageServerDetails As Telerik.Web.UI.RadMultiPage
        Protected WithEvents PanelContainer As TCAdmin.SDK.Web.UI.Panel

        Private Const ListUrl As String = "~/Interface/Base/VirtualServers.aspx"

        ''' <summary>Set by the create page (before Load): the form makes a new virtual server.</summary>
        Public Property NewVirtualServerMode As Boolean

        Private _virtualServer As VirtualServer
        Private _parent As Server

        Protected Overrides Sub OnLoad(e As EventArgs)
            MyBase.OnLoad(e)
            Dim id As Integer
            If Me.NewVirtualServerMode Then
                If Integer.TryParse(Me.Request.QueryString("serverid"), id) Then _parent = ObjectBase.GetById(Of Server)(id)
            ElseIf Integer.TryParse(Me.Request.QueryString("virtualserverid"), id) Then
                _virtualServer = ObjectBase.GetById(Of VirtualServer)(id)
                If _virtualServer IsNot Nothing Then _parent = ObjectBase.GetById(Of Server)(_virtualServer.ParentServerId)
            End If
            If _parent Is Nothing Then
                Me.PanelContainer.Visible = False
                Return
            End If
            Me.TabToolBar1.ButtonDelete.Visible = Not Me.NewVirtualServerMode
            If Me.IsPostBack Then Return
            Dim virtualServer As VirtualServer = If(_virtualServer, New VirtualServer())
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
            Me.RecordInformation1.LoadRecordInformation(virtualServer)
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

        Private Sub TabToolBar1_ButtonClick(sender As Object, e As Telerik.Web.UI.RadToolBarEventArgs) Handles TabToolBar1.ButtonClick
            If _parent Is Nothing Then Return
            Select Case e.Item.Value
                Case "save"
                    Save()
                Case "delete"
                    _virtualServer.Delete()
                    Me.Response.Redirect(ListUrl, True)
                Case "cancel"
                    Me.Response.Redirect(ListUrl, True)
            End Select
        End Sub

        Private Sub Save()
            Dim virtualServer As VirtualServer = If(_virtualServer, New VirtualServer With {.ParentServerId = _parent.Id})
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
            Me.RecordInformation1.SaveRecordInformation(virtualServer)
            virtualServer.Save()
            If Me.NewVirtualServerMode Then Me.Response.Redirect(ListUrl, True)
            Me.TabToolBar1.ShowInformation("The virtual server has been saved.")
        End Sub
    End Class
End Namespace
