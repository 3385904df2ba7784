<%@ Control Language="VB" AutoEventWireup="false" Inherits="Web.GameHosting.ServiceActions"
%><%@ Register TagPrefix="Base" TagName="ServiceAffinity" Src="~/Interface/Base/UserControls/ObjectSelection/ServiceAffinity.ascx"
%><%@ Register TagPrefix="Base" TagName="Users2" Src="~/Interface/Base/UserControls/ObjectSelection/Users.ascx"
%><%@ Register TagPrefix="Base" TagName="DateTimePicker" Src="~/Interface/Base/UserControls/ObjectSelection/DateTime.ascx"
%><asp:PlaceHolder ID="PlaceHolderSendEmail" runat="server" RequiredPermissions="({07405876-e8c2-4b24-a774-4ef57f596384,-1,24})({07405876-e8c2-4b24-a774-4ef57f596384,13,0})">
        <tr>
            <td class="FieldValue"><TCWebControl:Label ID="LabelSendEmail" runat="server" SkinID="Label" Text="Send Email:" EnableViewState="false"></TCWebControl:Label></td>
            <td class="FieldValue"><TCWebControl:DropDownList ID="DropDownListEmailTemplates" runat="server" SkinID="DropDownList"
                    DataTextField="Name" DataValueField="UniqueKeyValue" />&nbsp;<TCWebControl:LinkButton ID="LinkButtonSendEmail" runat="server" SkinID="LinkButton" Text="[ Send ]" /></td>
        </tr>
        <tr>
            <td class="TCAdmin_VerticalSpacer" colspan="2"></td>
        </tr>
    </asp:PlaceHolder>
    <asp:PlaceHolder ID="PlaceHolderSuspendEnable" runat="server" RequiredPermissions="({07405876-e8c2-4b24-a774-4ef57f596384,0,0})({d3b2aa93-7e2b-4e0d-8080-67d14b2fa8a9,3,0,128})({d3b2aa93-7e2b-4e0d-8080-67d14b2fa8a9,11,16,1})({d3b2aa93-7e2b-4e0d-8080-67d14b2fa8a9,20,16,2})({d3b2aa93-7e2b-4e0d-8080-67d14b2fa8a9,11,32,129})({d3b2aa93-7e2b-4e0d-8080-67d14b2fa8a9,20,32,130})({d3b2aa93-7e2b-4e0d-8080-67d14b2fa8a9,11,32,2049})({d3b2aa93-7e2b-4e0d-8080-67d14b2fa8a9,20,32,2050})({d3b2aa93-7e2b-4e0d-8080-67d14b2fa8a9,3,0,1026})({d3b2aa93-7e2b-4e0d-8080-67d14b2fa8a9,3,0,1025})">
        <tr id="TRSuspendService" runat="server">
            <td class="FieldValue"><TCWebControl:LinkButton ID="LinkButtonSuspendService" SkinID="LinkButton" runat="server"
                    Text="[ Suspend ]" ConfirmMessage="Are you sure you want to suspend this service?"
                    EnableViewState="false">
                </TCWebControl:LinkButton></td>
            <td class="FieldValue"><TCWebControl:Label ID="LabelSuspendDescription" SkinId="Label" runat="server"
                    Text="Suspend this service." EnableViewState="false" /></td>
        </tr>
        <tr id="TRBelowSuspendService" runat="server">
            <td class="TCAdmin_VerticalSpacer" colspan="2"></td>
        </tr>
        <tr id="TREnableService" runat="server">
            <td class="FieldValue"><TCWebControl:LinkButton ID="LinkButtonEnableService" SkinID="LinkButton" runat="server"
                    Text="[ Enable ]" ConfirmMessage="Are you sure you want to enable this service?"
                    EnableViewState="false">
                </TCWebControl:LinkButton></td>
            <td class="FieldValue"><TCWebControl:Label ID="LabelEnableDescription" SkinID="Label" EnableViewState="false"
                    Text="Enable this service." runat="server" /></td>
        </tr>
        <tr id="TRBelowEnableService" runat="server">
            <td class="TCAdmin_VerticalSpacer" colspan="2"></td>
        </tr>
    </asp:PlaceHolder>
    <asp:PlaceHolder ID="PlaceHolderAdvancedSettings" runat="server" RequiredPermissions="({d3b2aa93-7e2b-4e0d-8080-67d14b2fa8a9,-1,8})({d3b2aa93-7e2b-4e0d-8080-67d14b2fa8a9,15,16,1})({d3b2aa93-7e2b-4e0d-8080-67d14b2fa8a9,17,16,2})({d3b2aa93-7e2b-4e0d-8080-67d14b2fa8a9,-1,64,1024})">
        <tr>
            <td class="FieldValue Top">
                <TCWebControl:LinkButton ID="LinkButtonAdvancedSettings" SkinID="LinkButton" runat="server"
                    EnableViewState="false"
                    Text="[ Advanced Settings ]" />
            </td>
            <td class="FieldValue Top">
                <TCWebControl:Label ID="LabelAdvancedSettings" SkinId="Label" EnableViewState="false"
                    Text="Change advanced settings for this service." runat="server" /><TCWebControl:Panel ID="PanelAdvancedSettings" Visible="false" runat="server">
                    <table class='FormFields TCAdmin_FormFields' width='100%'>
                        <tr>
                            <td class="FieldName">
                                <TCWebControl:Label ID="LabelStartup" SkinID="Label" EnableViewState="false"
                                    Text="Startup:" runat="server" />
                            </td>
                            <td class="FieldValue">
                                <TCWebControl:DropDownList ID="DropDownListServiceStartup" SkinID="DropDownList"
                                    EnumType="TCAdmin.SDK.Resources.Objects.ServiceStartup" EnumAssembly="TCAdmin.SDK"
                                    runat="server" />
                            </td>
                        </tr>
                        <tr>
                            <td class="FieldName">
                                <TCWebControl:Label ID="LabelPriority" SkinID="Label" EnableViewState="false" Text="Priority:"
                                    runat="server" />
                            </td>
                            <td class="FieldValue">
                                <TCWebControl:DropDownList ID="DropDownListServicePriority" SkinID="DropDownList"
                                    EnumType="TCAdmin.SDK.Resources.Objects.ProcessPriorityClass" EnumAssembly="TCAdmin.SDK"
                                    runat="server" />
                            </td>
                        </tr>
                        <tr id="TRAffinity" runat="server">
                            <td class="FieldName">
                                <TCWebControl:Label ID="LabelAffinity" SkinID="Label" runat="server" EnableViewState="false"
                                    Text="Affinity:" />
                            </td>
                            <td class="FieldValue">
                                <Base:ServiceAffinity ID="ServiceAffinity"
                                    runat="server" />
                            </td>
                        </tr>
                        <tr>
                            <td class="FieldValue" colspan="2">
                                <TCWebControl:Button ID="ButtonChangeAdvancedSettings" runat="server" SkinID="OKButton"
                                    Text="Change" ConfirmMessage="Are you sure you want save these settings?" />
                            </td>
                        </tr>
                    </table>
                </TCWebControl:Panel>
            </td>
        </tr>
        <tr>
            <td class="TCAdmin_VerticalSpacer" colspan="2">
            </td>
        </tr>
    </asp:PlaceHolder>
    <asp:PlaceHolder ID="PlaceHolderChangeSlots" runat="server" RequiredPermissions="({07405876-e8c2-4b24-a774-4ef57f596384,0,0})({d3b2aa93-7e2b-4e0d-8080-67d14b2fa8a9,3,0,128})({d3b2aa93-7e2b-4e0d-8080-67d14b2fa8a9,15,16,1})({d3b2aa93-7e2b-4e0d-8080-67d14b2fa8a9,17,16,2})({d3b2aa93-7e2b-4e0d-8080-67d14b2fa8a9,15,32,129})({d3b2aa93-7e2b-4e0d-8080-67d14b2fa8a9,17,32,130})({d3b2aa93-7e2b-4e0d-8080-67d14b2fa8a9,-1,64,1024})({d3b2aa93-7e2b-4e0d-8080-67d14b2fa8a9,15,32,2049})({d3b2aa93-7e2b-4e0d-8080-67d14b2fa8a9,17,32,2050})">
        <tr>
            <td class="FieldValue Top">
                <TCWebControl:LinkButton ID="LinkButtonChangeSlots" SkinID="LinkButton" runat="server"
                    EnableViewState="false"
                    Text="[ Change Slots ]" />
            </td>
            <td class="FieldValue Top">
                <TCWebControl:Label ID="LabelChangeSlotsHint" SkinID="Label" runat="server" EnableViewState="false"
                    Text="Change the slots assigned to this service." /><TCWebControl:Panel ID="PanelChangeSlots" Visible="false" runat="server">
                    <table class='FormFields TCAdmin_FormFields' width='100%'>
                        <tr>
                            <td class="FieldName">
                                <TCWebControl:Label ID="LabelSlots" SkinID="Label" EnableViewState="false" runat="server"
                                    Text="Slots:" />
                            </td>
                            <td class="FieldValue NoWrap">
                                <TCWebControl:NumericTextBox ID="NumericTextBoxSlots" SkinID="NumericTextBoxUInt"
                                    runat="server" ToolTip="The number of slots allowed for this service." />
                                <TCWebControl:Label ID="LabelPackageSlots" SkinID="Label" runat="server" />
                            </td>
                        </tr>
                        <tr>
                            <td colspan="2">
                                <TCWebControl:RadioButton ID="RadioButtonPublic" runat="server" Text="Public" Checked="true"
                                    GroupName="Private" /><TCWebControl:RadioButton ID="RadioButtonPrivate" runat="server" Text="Private" GroupName="Private" />
                            </td>
                        </tr>
                        <tr>
                            <td class="FieldValue" colspan="2">
                                <TCWebControl:Button ID="ButtonChangeSlots" runat="server" SkinID="OKButton" Text="Change"
                                    ConfirmMessage="Are you sure you want to change the slots assigned to this service?" />
                            </td>
                        </tr>
                    </table>
                </TCWebControl:Panel>
            </td>    
        </tr>
        <tr>
            <td class="TCAdmin_VerticalSpacer" colspan="2">
            </td>
        </tr>
    </asp:PlaceHolder>
    <asp:PlaceHolder ID="PlaceHolderChangeOwner" runat="server" RequiredPermissions="({07405876-e8c2-4b24-a774-4ef57f596384,0,0})({d3b2aa93-7e2b-4e0d-8080-67d14b2fa8a9,3,0,128})({d3b2aa93-7e2b-4e0d-8080-67d14b2fa8a9,15,16,1}{07405876-e8c2-4b24-a774-4ef57f596384,2,16})({d3b2aa93-7e2b-4e0d-8080-67d14b2fa8a9,17,16,2})({d3b2aa93-7e2b-4e0d-8080-67d14b2fa8a9,15,32,129}{07405876-e8c2-4b24-a774-4ef57f596384,2,16})({d3b2aa93-7e2b-4e0d-8080-67d14b2fa8a9,17,32,130})">
        <tr>
            <td class="FieldValue Top">
                <TCWebControl:LinkButton ID="LinkButtonChangeOwner" SkinID="LinkButton" runat="server"
                    EnableViewState="false"
                    Text="[ Change Owner ]" />
            </td>
            <td class="FieldValue Top">
                <TCWebControl:Label ID="LabelChangeOwnerHint" SkinID="Label" runat="server" EnableViewState="false"
                    Text="Change the owner of this service." /><TCWebControl:Panel ID="PanelChangeOwner" Visible="false" runat="server">
                    <table class='FormFields TCAdmin_FormFields' width='100%'>
                        <tr>
                            <td class="FieldName">
                                <TCWebControl:Label ID="LabelChangeOwner" SkinID="Label" runat="server" EnableViewState="false"
                                    Text="Owner:" />
                            </td>
                            <td class="FieldValue">
                                <Base:Users2 ID="UsersServiceOwner" runat="server" EnableShowAll="false" 
                                    ShowCurrentUser="true" SkipSecurityOnBind="true" AutoDataBind="false" />
                            </td>
                        </tr>
                        <tr>
                            <td class="FieldValue" colspan="2">
                                <TCWebControl:Button ID="ButtonChangeOwner" runat="server" SkinID="OKButton" Text="Change"
                                    ConfirmMessage="Are you sure you want to change the owner of this service?" />
                            </td>
                        </tr>
                    </table>
                </TCWebControl:Panel>
            </td>    
        </tr>
        <tr>
            <td class="TCAdmin_VerticalSpacer" colspan="2">
            </td>
        </tr>
    </asp:PlaceHolder>
    <asp:PlaceHolder ID="PlaceHolderSetBillindInfo" runat="server" RequiredPermissions="({07405876-e8c2-4b24-a774-4ef57f596384,0,0})({d3b2aa93-7e2b-4e0d-8080-67d14b2fa8a9,3,0,128})({d3b2aa93-7e2b-4e0d-8080-67d14b2fa8a9,15,16,1})({d3b2aa93-7e2b-4e0d-8080-67d14b2fa8a9,17,16,2})({d3b2aa93-7e2b-4e0d-8080-67d14b2fa8a9,15,32,129})({d3b2aa93-7e2b-4e0d-8080-67d14b2fa8a9,17,32,130})({d3b2aa93-7e2b-4e0d-8080-67d14b2fa8a9,3,0,1024})">
        <tr>
            <td class="FieldValue Top">
                <TCWebControl:LinkButton ID="LinkButtonSetBillingInfo" SkinID="LinkButton" runat="server"
                    EnableViewState="false"
                    Text="[ Set Billing Info ]" />
            </td>
            <td class="FieldValue Top">
                <TCWebControl:Label ID="LabelSetBillingInfoHint" SkinID="Label" runat="server" EnableViewState="false"
                    Text="Set the billing id and status of this service." /><TCWebControl:Panel ID="PanelSetBillingInfo" Visible="false" runat="server">
                    <table class='FormFields TCAdmin_FormFields' width='100%'>
                        <tr>
                            <td class="FieldName">
                                <TCWebControl:Label ID="LabelBillingId" SkinID="Label" runat="server" 
                                    Text="Billing Id:" EnableViewState="false" />
                            </td>
                            <td class="FieldValue">
                                <TCWebControl:TextBox ID="TextBoxBillingId" SkinID="TextBox" runat="server" 
                                    MaxLength="25" ToolTip="The service's id in your billing software." />
                            </td>
                        </tr>
                        <tr>
                            <td class="FieldName">
                                <TCWebControl:Label ID="LabelBillingStatus" SkinID="Label" runat="server" 
                                    Text="Billing Status:" EnableViewState="false" />
                            </td>
                            <td class="FieldValue">
                                <TCWebControl:DropDownList ID="DropDownListBillingStatus" SkinID="DropDownList"
                                    EnumType="TCAdmin.SDK.Resources.Objects.BillingStatus" EnumAssembly="TCAdmin.SDK"
                                    runat="server" ToolTip="The service's status in your billing software." />
                            </td>
                        </tr>
                        <tr>
                            <td class="FieldValue" colspan="2">
                                <TCWebControl:Button ID="ButtonSetBillingInfo" runat="server" SkinID="SaveButton" Text="Save" />
                            </td>
                        </tr>
                    </table>
                </TCWebControl:Panel>
            </td>    
        </tr>
        <tr>
            <td class="TCAdmin_VerticalSpacer" colspan="2">
            </td>
        </tr>
    </asp:PlaceHolder>
    <asp:PlaceHolder ID="PlaceHolderReinstall" runat="server" RequiredPermissions="({07405876-e8c2-4b24-a774-4ef57f596384,0,8})({d3b2aa93-7e2b-4e0d-8080-67d14b2fa8a9,-1,0,96})">
        <tr>
            <td class="FieldValue Top">
                <TCWebControl:HyperLink ID="HyperLinkReinstall" SkinID="HyperLinkCommand" EnableViewState="false"
                    runat="server" Text="[ Reinstall ]" NavigateUrl="~/Interface/GameHosting/ServiceReinstall.aspx?serviceid={0}" />
            </td>
            <td class="FieldValue Top">
                <TCWebControl:Label ID="LabelReinstallHint" SkinID="Label" runat="server" EnableViewState="false"
                    Text="Delete the files and reinstall this service." />
            </td>    
        </tr>
        <tr>
            <td class="TCAdmin_VerticalSpacer" colspan="2">
            </td>
        </tr>
    </asp:PlaceHolder>
    <asp:PlaceHolder ID="PlaceHolderRepairPermissions" runat="server" RequiredPermissions="({07405876-e8c2-4b24-a774-4ef57f596384,0,8})({d3b2aa93-7e2b-4e0d-8080-67d14b2fa8a9,-1,0,32800})">
        <tr>
            <td class="FieldValue Top">
                <TCWebControl:LinkButton ID="LinkButtonRepairPermissions" runat="server" SkinID="LinkButton"
                    EnableViewState="false"
                    ConfirmMessage="The service will be stopped. Are you sure you want to repair this service's file system permissions?"
                    Text="[ Repair ]" />
            </td>
            <td class="FieldValue Top">
                <TCWebControl:Label ID="LabelRepairPermissionsHint" SkinID="Label" runat="server"
                    EnableViewState="false"
                    Text="Repair this service's file system permissions and game account." />
            </td>    
        </tr>
        <tr>
            <td class="TCAdmin_VerticalSpacer" colspan="2">
            </td>
        </tr>
    </asp:PlaceHolder>
    <asp:PlaceHolder ID="PlaceHolderMoveService" runat="server" RequiredPermissions="({07405876-e8c2-4b24-a774-4ef57f596384,0,8})({d3b2aa93-7e2b-4e0d-8080-67d14b2fa8a9,8})">
        <tr id="TRMoveService" runat="server">
            <td class="FieldValue Top">
                <TCWebControl:HyperLink ID="HyperLinkMove" SkinID="HyperLinkCommand" EnableViewState="false"
                    runat="server" Text="[ Move ]" NavigateUrl="~/Interface/GameHosting/ServiceMove.aspx?serviceid={0}" />
            </td>
            <td class="FieldValue Top">
                <TCWebControl:Label ID="LabelMoveHint" SkinID="Label" runat="server" EnableViewState="false"
                    Text="Move this service to another server." />
            </td>    
        </tr>
        <tr id="TRBelowMoveService" runat="server">
            <td class="TCAdmin_VerticalSpacer" colspan="2">
            </td>
        </tr>
    </asp:PlaceHolder>
    <asp:PlaceHolder ID="PlaceHolderDeleteService" runat="server" RequiredPermissions="({07405876-e8c2-4b24-a774-4ef57f596384,0,0})({d3b2aa93-7e2b-4e0d-8080-67d14b2fa8a9,3,0,128})({d3b2aa93-7e2b-4e0d-8080-67d14b2fa8a9,7,16,1})({d3b2aa93-7e2b-4e0d-8080-67d14b2fa8a9,18,16,2})({d3b2aa93-7e2b-4e0d-8080-67d14b2fa8a9,7,32,129})({d3b2aa93-7e2b-4e0d-8080-67d14b2fa8a9,18,32,130})({d3b2aa93-7e2b-4e0d-8080-67d14b2fa8a9,-1,64,1024})({d3b2aa93-7e2b-4e0d-8080-67d14b2fa8a9,7,32,2049})({d3b2aa93-7e2b-4e0d-8080-67d14b2fa8a9,18,32,2050})">
    <tr>
        <td class="FieldValue Top">
            <TCWebControl:LinkButton ID="LinkButtonDeleteService" SkinID="LinkButton" runat="server"
                EnableViewState="false"
                Text="[ Delete ]" />
        </td>
        <td class="FieldValue Top">
            <TCWebControl:Label ID="LabelDeleteHint" SkinID="Label" runat="server" EnableViewState="false"
                Text="Delete this service and its files." /><TCWebControl:Panel ID="PanelDeleteSchedule" Visible="false" runat="server">
                <table class='FormFields TCAdmin_FormFields' width='100%'>
                    <tr>
                        <td class="FieldName">
                            <TCWebControl:Label ID="LabelScheduleDeletion" SkinID="Label" runat="server" EnableViewState="false"
                                Text="Delete:" />
                        </td>
                        <td class="FieldValue">
                            <TCWebControl:RadioButton ID="RadioButtonDeleteNow" SkinID="RadioButton" Checked="true"
                                GroupName="CreateSchedule" Text="Now" AutoPostBack="true" runat="server" />
                            <TCWebControl:RadioButton ID="RadioButtonDeleteTime" SkinID="RadioButton" GroupName="CreateSchedule"
                                Text="At the specified time" AutoPostBack="true" runat="server" />
                        </td>
                    </tr>
                    <tr>
                        <td class="FieldName">
                            <TCWebControl:Label ID="LabelDeleteTime" SkinID="Label" runat="server" EnableViewState="false"
                                Text="Deletion Time:" />
                        </td>
                        <td class="FieldValue">
                            <Base:DateTimePicker ID="DateTimeDeletionTime" runat="server" />
                        </td>
                    </tr>
                    <tr>
                        <td class="FieldValue" colspan="2">
                            <TCWebControl:Button ID="ButtonDeleteService" runat="server" SkinID="DeleteButton"
                                Text="Delete" ConfirmMessage="Are you sure you want to delete this service?" />
                        </td>
                    </tr>
                </table>
            </TCWebControl:Panel>
        </td>
    </tr>
    <tr>
        <td class="TCAdmin_VerticalSpacer" colspan="2">
        </td>
    </tr>
    </asp:PlaceHolder>
    <asp:PlaceHolder ID="PlaceHolderDetachService" runat="server" RequiredPermissions="({07405876-e8c2-4b24-a774-4ef57f596384,0,0})">
        <tr>
            <td class="FieldValue Top">
                <TCWebControl:LinkButton ID="LinkButtonDetachService" SkinID="LinkButton" runat="server"
                    EnableViewState="false"
                    Text="[ Detach ]" />
            </td>
            <td class="FieldValue Top">
                <TCWebControl:Label ID="LabelDetachHint" SkinID="Label" runat="server" EnableViewState="false"
                    Text="Delete this service from the DATABASE ONLY." /><TCWebControl:Panel ID="PanelDetachService" Visible="false" runat="server">
                    <table class='FormFields TCAdmin_FormFields' width='100%'>
                        <tr>
                            <td>
                                <TCWebControl:Label ID="LabelDetachWarning" SkinID="ErrorLabel" runat="server" EnableViewState="false"
                                    Text="Only use this feature if the master/remote is permanently offline." />
                            </td>
                        </tr>
                        <tr>
                            <td class="FieldValue">
                                <TCWebControl:Button ID="ButtonDetachService" runat="server" SkinID="DeleteButton"
                                    Text="Detach" ConfirmMessage="Are you sure you want to delete this service from the database?" />
                            </td>
                        </tr>
                    </table>
                </TCWebControl:Panel>
            </td>
        </tr>
        <tr>
            <td class="TCAdmin_VerticalSpacer" colspan="2">
            </td>
        </tr>
        </asp:PlaceHolder>
    <asp:PlaceHolder ID="PlaceHolderCustomActions" runat="server">
        <asp:Repeater ID="RepeaterCustomActions" runat="server">
            <ItemTemplate>
                <tr>
                    <td class="FieldValue Top">
                        <TCWebControl:LinkButton ID="LinkButtonCustomAction" CommandName="CustomAction" 
                            SkinID="LinkButton" OnLoad="CustomActionLoad" 
                            OnClick="ExecuteCustomAction" runat="server"
                            ConfirmMessage='<%# IIf(String.IsNullOrEmpty(DataBinder.Eval(Container, "DataItem.CustomPrompt")), TCAdmin.GameHosting.SDK.Web.Resources.PostBackIconEventHandlers.CustomScriptHandler.Message_Confirm, DataBinder.Eval(Container, "DataItem.CustomPrompt")) %>'
                            Text='<%# String.Format("[ {0} ]", DataBinder.Eval(Container, "DataItem.Name")) %>'
                            CommandArgument='<%# String.Format("{0}|{1}", DataBinder.Eval(Container, "DataItem.ScriptId"), DataBinder.Eval(Container, "DataItem.ModId")) %>'
                            Visible='<%# Not CBool(DataBinder.Eval(Container, "DataItem.PromptVariables")) %>' />
                        <TCWebControl:HyperLink ID="HyperLinkCustomAction" SkinID="HyperLinkCommand" 
                            runat="server"
                            NavigateUrl='<%# String.Format("~/Interface/GameHosting/ServiceExecuteScript.aspx?serviceid={0}&scriptid={1}&modid={2}", TCAdmin.GameHosting.SDK.Objects.Service.GetSelectedService().ServiceId, DataBinder.Eval(Container, "DataItem.ScriptId"), DataBinder.Eval(Container, "DataItem.ModId")) %>'
                            Text='<%# String.Format("[ {0} ]", DataBinder.Eval(Container, "DataItem.Name")) %>'
                            Visible='<%# CBool(DataBinder.Eval(Container, "DataItem.PromptVariables")) %>' />
                    </td>
                    <td class="FieldValue Top">
                        <TCWebControl:Label ID="LabelCustomActionDescription" SkinID="Label" runat="server"
                            Text='<%# DataBinder.Eval(Container, "DataItem.Description") %>' />
                    </td>
                </tr>
                <tr>
                    <td class="TCAdmin_VerticalSpacer" colspan="2">
                    </td>
                </tr>
            </ItemTemplate>
        </asp:Repeater>
    </asp:PlaceHolder>
    <tr>
        <td class="Centered" colspan="2">
            <TCWebControl:Message ID="Message1" SkinID="Message" runat="server"></TCWebControl:Message>
        </td>
    </tr>
