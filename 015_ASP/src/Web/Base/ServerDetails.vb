Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports TCAdmin.SDK.Objects

Namespace Web.Base
    ''' <summary>
    ''' Code-behind of the server form (~/Interface/Base/UserControls/ServerDetails.ascx). With
    ''' NewMode it creates a server (the first one is the master, the machine the panel runs on);
    ''' without it, it edits the server of ?serverid= or deletes it with its IPs and components. The
    ''' datacenter, private network and mail template lists hold the stored ones; the Windows
    ''' firewall row is for a Windows server. The primary IP is one of the server's IPs. The web proxy
    ''' settings apply to all servers: they are kept in the system settings.
    ''' </summary>
    Public Class ServerDetails
        Inherits ObjectDetails(Of Server)

        Protected WithEvents TabServerInfo As Telerik.Web.UI.RadTab
        Protected WithEvents TabVirtualServerInfo As Telerik.Web.UI.RadTab
        Protected WithEvents TabFirewallInfo As Telerik.Web.UI.RadTab
        Protected WithEvents TabWebSiteInfo As Telerik.Web.UI.RadTab
        Protected WithEvents TabServerCustomFields As Telerik.Web.UI.RadTab
        Protected WithEvents RadTabStripServerDetails As Telerik.Web.UI.RadTabStrip
        Protected WithEvents CheckBoxIsMaster As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents CheckBoxEnabled As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents LabelDatacenter As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents DropDownListDatacenter As TCAdmin.SDK.Web.UI.DropDownList
        Protected WithEvents LabelPrivateNetwork As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents DropDownListPrivateNetwork As TCAdmin.SDK.Web.UI.DropDownList
        Protected WithEvents LabelOperatingSystem As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents DropDownListOperatingSystem As TCAdmin.SDK.Web.UI.DropDownList
        Protected WithEvents LabelMonitorIp As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxPrimaryIp As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents RequiredFieldValidatorPrimaryIp As TCAdmin.SDK.Web.UI.RequiredFieldValidator
        Protected WithEvents RegularExpressionValidatorPrimaryIp As TCAdmin.SDK.Web.UI.RegularExpressionValidator
        Protected WithEvents LabelFirewallIp As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxFirewallIp As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents RegularExpressionValidator1 As TCAdmin.SDK.Web.UI.RegularExpressionValidator
        Protected WithEvents LabelPrivateNetworkIp As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxPrivateNetworkIp As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents RegularExpressionValidatorPrivateNetworkIp As TCAdmin.SDK.Web.UI.RegularExpressionValidator
        Protected WithEvents LabelSecurePort As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents NumericTextBoxSecurePort As TCAdmin.SDK.Web.UI.NumericTextBox
        Protected WithEvents LabelStandardPort As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents NumericTextBoxStandardPort As TCAdmin.SDK.Web.UI.NumericTextBox
        Protected WithEvents CompareValidatorMonitorPorts As TCAdmin.SDK.Web.UI.CompareValidator
        Protected WithEvents CheckBoxBindAllIps As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents LabelName As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxServerName As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents LabelOwnerId As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents UsersServerOwner As Global.Web.Base.Users2
        Protected WithEvents LabelBillingId As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxBillingId As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents LabelBillingStatus As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents DropDownListBillingStatus As TCAdmin.SDK.Web.UI.DropDownList
        Protected WithEvents PlaceHolderBillingInfo As TCAdmin.SDK.Web.UI.PlaceHolder
        Protected WithEvents LabelMonitorAffinity As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents MonitorAffinity As Global.Web.Base.ServiceAffinity
        Protected WithEvents LabelRestartMonitorForAffinity As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TRMonitorAffinity As HtmlTableRow
        Protected WithEvents LabelMonitorPriority As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents DropDownListMonitorPriority As TCAdmin.SDK.Web.UI.DropDownList
        Protected WithEvents LabelCustomThumbPrint As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxCustomThumbPrint As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents TRCustomThumbPrint As HtmlTableRow
        Protected WithEvents PageViewServerInformation As Telerik.Web.UI.RadPageView
        Protected WithEvents LabelVirtualServerCheckInterval As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents NumericTextBoxVirtualServerCheckInterval As TCAdmin.SDK.Web.UI.NumericTextBox
        Protected WithEvents LabelMemoryLimitActions As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents PlaceHolderMemoryLimitActions As TCAdmin.SDK.Web.UI.PlaceHolder
        Protected WithEvents LabelMemoryLimitUserTemplate As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents DropDownListMemoryLimitUserTemplate As TCAdmin.SDK.Web.UI.DropDownList
        Protected WithEvents LabelMemoryLimitAdminTemplate As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents DropDownListMemoryLimitAdminTemplate As TCAdmin.SDK.Web.UI.DropDownList
        Protected WithEvents LabelMaxMemoryDetections As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents NumericTextBoxMaxMemoryDetections As TCAdmin.SDK.Web.UI.NumericTextBox
        Protected WithEvents LabelMaxMemoryDetectionsActions As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents PlaceHolderMaxMemoryDetectionsActions As TCAdmin.SDK.Web.UI.PlaceHolder
        Protected WithEvents LabelMaxMemoryDetectionsUserTemplate As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents DropDownListMaxMemoryDetectionsUserTemplate As TCAdmin.SDK.Web.UI.DropDownList
        Protected WithEvents LabelMaxMemoryDetectionsAdminTemplate As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents DropDownListMaxMemoryDetectionsAdminTemplate As TCAdmin.SDK.Web.UI.DropDownList
        Protected WithEvents RadPageViewVirtualServerInformation As Telerik.Web.UI.RadPageView
        Protected WithEvents CheckBoxWindowsFirewallSupport As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents TRWindowsFirewall As HtmlTableRow
        Protected WithEvents CheckBoxuPnPRouterSupport As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents LabelKeepAlive As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents RadioButtonUseGlobalKeepAlive As TCAdmin.SDK.Web.UI.RadioButton
        Protected WithEvents RadiotButtonEnableKeepAlive As TCAdmin.SDK.Web.UI.RadioButton
        Protected WithEvents RadioButtonDisableKeepAlive As TCAdmin.SDK.Web.UI.RadioButton
        Protected WithEvents PageViewFirewallInformation As Telerik.Web.UI.RadPageView
        Protected WithEvents CheckBoxEnablePublicWebsite As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents TREnableWebsite As HtmlTableRow
        Protected WithEvents CheckBoxEnableBasicAuth As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents TRBasicAuthentication As HtmlTableRow
        Protected WithEvents LabelRealm As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxRealm As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents RequiredFieldValidatorRealm As TCAdmin.SDK.Web.UI.RequiredFieldValidator
        Protected WithEvents TRRealm As HtmlTableRow
        Protected WithEvents LabelLogOutUrl As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxLogOutUrl As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents RequiredFieldValidatorLogOutUrl As TCAdmin.SDK.Web.UI.RequiredFieldValidator
        Protected WithEvents LabelWebProxyIp As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxWebProxyIp As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents LabelWebProxyIpHeader As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxWebProxyIpHeader As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents CheckBoxWebProxyDebug As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents PageViewWebSiteInformation As Telerik.Web.UI.RadPageView
        Protected WithEvents LabelCustomField1 As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxCustomField1 As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents LabelCustomField2 As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxCustomField2 As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents LabelCustomField3 As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxCustomField3 As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents LabelCustomField4 As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxCustomField4 As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents LabelCustomField5 As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxCustomField5 As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents LabelCustomField6 As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxCustomField6 As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents LabelCustomField7 As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxCustomField7 As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents LabelCustomField8 As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxCustomField8 As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents LabelCustomField9 As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxCustomField9 As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents LabelCustomField10 As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxCustomField10 As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents LabelCustomField11 As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxCustomField11 As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents LabelCustomField12 As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxCustomField12 As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents LabelCustomField13 As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxCustomField13 As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents LabelCustomField14 As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxCustomField14 As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents LabelCustomField15 As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxCustomField15 As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents PageViewServerCustomFields As Telerik.Web.UI.RadPageView
        Protected WithEvents RadMultiPageServerDetails As Telerik.Web.UI.RadMultiPage

        Public Sub New()
            MyBase.New("serverid", "~/Interface/Base/Servers.aspx", "Server", "The server has been saved.")
        End Sub

        ''' <summary>The fields kept with the server, by the name of the value.</summary>
        Private Function ServerFields() As Dictionary(Of String, Control)
            Dim fields As New Dictionary(Of String, Control) From {
                {"Name", TextBoxServerName}, {"Enabled", CheckBoxEnabled}, {"DatacenterId", DropDownListDatacenter},
                {"PrivateNetworkId", DropDownListPrivateNetwork}, {"OperatingSystem", DropDownListOperatingSystem}, {"PrimaryIp", TextBoxPrimaryIp},
                {"FirewallIp", TextBoxFirewallIp}, {"PrivateNetworkIp", TextBoxPrivateNetworkIp}, {"SecurePort", NumericTextBoxSecurePort},
                {"StandardPort", NumericTextBoxStandardPort}, {"BindAllIps", CheckBoxBindAllIps}, {"BillingId", TextBoxBillingId},
                {"BillingStatus", DropDownListBillingStatus}, {"MonitorPriority", DropDownListMonitorPriority}, {"CustomThumbPrint", TextBoxCustomThumbPrint},
                {"VirtualServerCheckInterval", NumericTextBoxVirtualServerCheckInterval}, {"MaxMemoryDetections", NumericTextBoxMaxMemoryDetections},
                {"MemoryLimitActions", PlaceHolderMemoryLimitActions}, {"MaxMemoryDetectionsActions", PlaceHolderMaxMemoryDetectionsActions},
                {"MemoryLimitUserTemplate", DropDownListMemoryLimitUserTemplate}, {"MemoryLimitAdminTemplate", DropDownListMemoryLimitAdminTemplate},
                {"MaxMemoryDetectionsUserTemplate", DropDownListMaxMemoryDetectionsUserTemplate}, {"MaxMemoryDetectionsAdminTemplate", DropDownListMaxMemoryDetectionsAdminTemplate},
                {"WindowsFirewallSupport", CheckBoxWindowsFirewallSupport}, {"UPnPRouterSupport", CheckBoxuPnPRouterSupport},
                {"KeepAliveDefault", RadioButtonUseGlobalKeepAlive}, {"KeepAliveEnabled", RadiotButtonEnableKeepAlive}, {"KeepAliveDisabled", RadioButtonDisableKeepAlive},
                {"EnablePublicWebsite", CheckBoxEnablePublicWebsite}, {"EnableBasicAuth", CheckBoxEnableBasicAuth}, {"Realm", TextBoxRealm}, {"LogOutUrl", TextBoxLogOutUrl}}
            For i As Integer = 1 To 15
                fields.Add("CustomField" & i, FindControl("TextBoxCustomField" & i))
            Next
            Return fields
        End Function

        ''' <summary>The fields that apply to all servers, kept in the system settings.</summary>
        Private Function GlobalFields() As Dictionary(Of String, Control)
            Return New Dictionary(Of String, Control) From {{"WebProxyIp", TextBoxWebProxyIp}, {"WebProxyIpHeader", TextBoxWebProxyIpHeader}, {"WebProxyDebug", CheckBoxWebProxyDebug}}
        End Function

        Protected Overrides Function NewItem() As Server
            Return New Server With {.IsMaster = ObjectBase.GetList(Of Server)().Count = 0}
        End Function

        Protected Overrides Sub Show(item As Server)
            FillList(Me.DropDownListDatacenter, ObjectBase.GetList(Of Datacenter)())
            FillList(Me.DropDownListPrivateNetwork, ObjectBase.GetList(Of PrivateNetwork)())
            For Each list As System.Web.UI.WebControls.DropDownList In {DropDownListMemoryLimitUserTemplate, DropDownListMemoryLimitAdminTemplate, DropDownListMaxMemoryDetectionsUserTemplate, DropDownListMaxMemoryDetectionsAdminTemplate}
                FillList(list, ObjectBase.GetList(Of CustomMailTemplate)())
            Next
            Dim settings As SystemSettings = SystemSettings.GetSettings()
            For Each field As KeyValuePair(Of String, Control) In GlobalFields()
                ShowValue(field.Value, settings(field.Key))
            Next
            For Each field As KeyValuePair(Of String, Control) In ServerFields()
                ShowValue(field.Value, item.Setting(field.Key))
            Next
            Me.CheckBoxIsMaster.Checked = item.IsMaster
            Me.UsersServerOwner.SelectedValue = item.OwnerId.ToString()
            Me.MonitorAffinity.Value = item.Setting("MonitorAffinity")
        End Sub

        Protected Overrides Sub Fill(item As Server)
            For Each field As KeyValuePair(Of String, Control) In ServerFields()
                item.Setting(field.Key) = FieldValue(field.Value)
            Next
            Dim ownerId As Integer
            Integer.TryParse(Me.UsersServerOwner.SelectedValue, ownerId)
            item.OwnerId = ownerId
            item.Setting("MonitorAffinity") = Me.MonitorAffinity.Value
            Dim settings As SystemSettings = SystemSettings.GetSettings()
            For Each field As KeyValuePair(Of String, Control) In GlobalFields()
                settings(field.Key) = FieldValue(field.Value)
            Next
            settings.Save()
        End Sub

        ''' <summary>The primary IP is one of the server's IPs.</summary>
        Protected Overrides Sub Saved(item As Server)
            If ServerIp.GetServerIp(item.Id, item.PrimaryIp) Is Nothing Then
                Dim ip As New ServerIp With {.ServerId = item.Id, .IpAddress = item.PrimaryIp}
                ip.Save()
            End If
        End Sub

        Protected Overrides Sub Deleting(item As Server)
            For Each ip As ServerIp In item.GetIps()
                ip.Delete()
            Next
            For Each component As ModuleComponent In ObjectBase.GetList(Of ModuleComponent)().FindAll(Function(c) c.ServerId = item.Id)
                component.Delete()
            Next
        End Sub

        Protected Overrides Sub OnPreRender(e As EventArgs)
            MyBase.OnPreRender(e)
            Me.TRWindowsFirewall.Visible = Me.DropDownListOperatingSystem.SelectedValue = CInt(TCAdmin.SDK.Resources.Objects.OperatingSystem.Windows).ToString()
        End Sub

        ''' <summary>Fills a list with the stored objects, after a blank choice (value 0).</summary>
        Private Shared Sub FillList(list As System.Web.UI.WebControls.DropDownList, items As IEnumerable(Of ObjectBase))
            list.DataSource = items
            list.DataBind()
            list.Items.Insert(0, New System.Web.UI.WebControls.ListItem(String.Empty, "0"))
        End Sub

        ''' <summary>Shows a kept value in its field; an unset one leaves the field as the markup has it.</summary>
        Private Shared Sub ShowValue(field As Control, value As String)
            If value Is Nothing Then Return
            If TypeOf field Is TCAdmin.SDK.Web.UI.PlaceHolder Then
                DirectCast(field, TCAdmin.SDK.Web.UI.PlaceHolder).Flags = CLng(value)
            ElseIf TypeOf field Is System.Web.UI.WebControls.CheckBox Then
                DirectCast(field, System.Web.UI.WebControls.CheckBox).Checked = CBool(value)
            ElseIf TypeOf field Is System.Web.UI.WebControls.ListControl Then
                Dim list As System.Web.UI.WebControls.ListControl = DirectCast(field, System.Web.UI.WebControls.ListControl)
                If list.Items.FindByValue(value) IsNot Nothing Then list.SelectedValue = value
            Else
                DirectCast(field, ITextControl).Text = value
            End If
        End Sub

        Private Shared Function FieldValue(field As Control) As String
            If TypeOf field Is TCAdmin.SDK.Web.UI.PlaceHolder Then Return DirectCast(field, TCAdmin.SDK.Web.UI.PlaceHolder).Flags.ToString()
            If TypeOf field Is System.Web.UI.WebControls.CheckBox Then Return DirectCast(field, System.Web.UI.WebControls.CheckBox).Checked.ToString()
            If TypeOf field Is System.Web.UI.WebControls.ListControl Then Return DirectCast(field, System.Web.UI.WebControls.ListControl).SelectedValue
            Return DirectCast(field, ITextControl).Text.Trim()
        End Function
    End Class
End Namespace
