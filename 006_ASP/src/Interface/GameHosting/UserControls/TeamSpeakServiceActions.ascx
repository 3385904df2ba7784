<%@ Control Language="VB" AutoEventWireup="false" CodeBehind="TeamSpeakServiceActions.ascx.vb" Inherits="Web.GameHosting.TeamSpeakServiceActions" %>
<%@ Import Namespace="TCAdmin.SDK.Web.UI" %>
<%@ Import Namespace="Web.Base" %>
<ASP:PlaceHolder ID="PlaceHolderSendEmail" RequiredPermissions="({07405876-e8c2-4b24-a774-4ef57f596384,-1,24})({07405876-e8c2-4b24-a774-4ef57f596384,13,0})" runat="server">
        <tr>
            <td class="FieldValue"><ASP:Label ID="LabelSendEmail" runat="server" EnableViewState="false" SkinID="Label" Text="Send Email:" ></ASP:Label></td>
            <td class="FieldValue"><ASP:DropDownList ID="DropDownListEmailTemplates" runat="server" SkinID="DropDownList" DataTextField="Name" DataValueField="UniqueKeyValue" ></ASP:DropDownList>&nbsp;<ASP:LinkButton ID="LinkButtonSendEmail" runat="server" SkinID="LinkButton" Text="[ Send ]" ></ASP:LinkButton></td>
        </tr>
        <tr>
            <td class="TCAdmin_VerticalSpacer" colspan="2"></td>
        </tr>
    </ASP:PlaceHolder>
    <ASP:PlaceHolder ID="PlaceHolderCreateSnapShot" runat="server">
    <tr id="TRCreateSnapShot" runat="server">
        <td class="FieldValue"><ASP:LinkButton ID="LinkButtonCreateSnapShot" EnableViewState="false" SkinID="LinkButton" ConfirmMessage="Are you sure you want to create a snapshot?" runat="server">[ Create Snapshot ]</ASP:LinkButton></td>
        <td class="FieldValue"><ASP:Label ID="LabelCreateSnapShot" runat="server" SkinID="Label" EnableViewState="false">Creates a snapshot of the current state of the Teamspeak service.</ASP:Label>&nbsp;<ASP:Label ID="LabelCreateSnapShotMax" runat="server" SkinID="Label" EnableViewState="false"></ASP:Label></td>
    </tr>
    <tr id="TRBelowCreateSnapShot" runat="server">
        <td class="TCAdmin_VerticalSpacer" colspan="2"></td>
    </tr>
</ASP:PlaceHolder>
    <ASP:PlaceHolder ID="PlaceHolderRestoreSnapShot" runat="server">
    <tr id="TRRestoreSnapShot" runat="server">
        <td class="FieldValue Top"><ASP:LinkButton ID="LinkButtonRestoreSnapShot" EnableViewState="false" SkinID="LinkButton" runat="server">[ Restore Snapshot ]</ASP:LinkButton></td>
        <td class="FieldValue Top">
            <ASP:Label ID="LabelRestoreSnapShot" EnableViewState="false" SkinID="Label" runat="server">Restore the Teamspeak service from a previously created snapshot.</ASP:Label>
            <ASP:Panel ID="PanelRestoreSnapshot" Visible="false" runat="server">
                <table cellpadding="0" cellspacing="0">
                    <tr>
                        <td class="FieldName">
                            <ASP:Label ID="LabelSnapShot" EnableViewState="false" SkinID="Label" Text="Snapshot:" runat="server" />
                        </td>
                        <td class="FieldValue NoWrap">
                            <ASP:DropDownList ID="DropDownListSnapShots" SkinID="DropDownList" runat="server" />
                            <ASP:Button ID="ButtonRestoreSnapShot" SkinID="OKButton" Text="Restore" ConfirmMessage="Are you sure you want to restore the selected snapshot?" runat="server"/>
                        </td>
                    </tr>
                </table>
            </ASP:Panel>
        </td>
    </tr>
    <tr id="TRBelowRestoreSnapShot" runat="server">
        <td class="TCAdmin_VerticalSpacer" colspan="2"></td>
    </tr>
</ASP:PlaceHolder>
    <ASP:PlaceHolder ID="PlaceHolderPermReset" runat="server">
    <tr id="TRPermReset" runat="server">
        <td class="FieldValue"><ASP:LinkButton ID="LinkButtonPermReset" EnableViewState="false" SkinID="LinkButton" ConfirmMessage="Are you sure you want to reset permissions on this Teamspeak service?" runat="server">[ Reset Permissions ]</ASP:LinkButton></td>
        <td class="FieldValue"><ASP:Label ID="LabelPermReset" runat="server" EnableViewState="false" SkinID="Label">Restores the default permission settings and creates a new initial administrator token.</ASP:Label></td>
    </tr>
    <tr id="TRBelowPermReset" runat="server">
        <td class="TCAdmin_VerticalSpacer" colspan="2"></td>
    </tr>
</ASP:PlaceHolder>
    <ASP:PlaceHolder ID="PlaceHolderSuspendEnable" RequiredPermissions="({07405876-e8c2-4b24-a774-4ef57f596384,0,0})({d3b2aa93-7e2b-4e0d-8080-67d14b2fa8a9,3,0,256})({d3b2aa93-7e2b-4e0d-8080-67d14b2fa8a9,23,16,4})({d3b2aa93-7e2b-4e0d-8080-67d14b2fa8a9,23,32,260})({d3b2aa93-7e2b-4e0d-8080-67d14b2fa8a9,3,0,8196})({d3b2aa93-7e2b-4e0d-8080-67d14b2fa8a9,23,32,16388})" runat="server">
    <tr id="TRSuspendService" runat="server">
        <td class="FieldValue"><ASP:LinkButton ID="LinkButtonSuspendService" EnableViewState="false" SkinID="LinkButton" ConfirmMessage="Are you sure you want to suspend this Teamspeak service?" runat="server">[ Suspend ]</ASP:LinkButton></td>
        <td class="FieldValue"><ASP:Label ID="LabelSuspendDescription" runat="server" EnableViewState="false" SkinID="Label">Suspend this Teamspeak service.</ASP:Label></td>
    </tr>
    <tr id="TRBelowSuspendService" runat="server">
        <td class="TCAdmin_VerticalSpacer" colspan="2"></td>
    </tr>
    <tr id="TREnableService" runat="server">
        <td class="FieldValue"><ASP:LinkButton ID="LinkButtonEnableService" EnableViewState="false" SkinID="LinkButton" ConfirmMessage="Are you sure you want to enable this Teamspeak service?" runat="server">[ Enable ]</ASP:LinkButton></td>
        <td class="FieldValue"><ASP:Label ID="LabelEnableDescription" runat="server" EnableViewState="false" SkinID="Label">Enable this Teamspeak service.</ASP:Label></td>
    </tr>
    <tr id="TRBelowEnableService" runat="server">
        <td class="TCAdmin_VerticalSpacer" colspan="2"></td>
    </tr>
</ASP:PlaceHolder>
    <ASP:PlaceHolder ID="PlaceHolderChangeSlots" RequiredPermissions="({07405876-e8c2-4b24-a774-4ef57f596384,0,0})({d3b2aa93-7e2b-4e0d-8080-67d14b2fa8a9,3,0,256})({d3b2aa93-7e2b-4e0d-8080-67d14b2fa8a9,21,16,4})({d3b2aa93-7e2b-4e0d-8080-67d14b2fa8a9,21,32,260})({d3b2aa93-7e2b-4e0d-8080-67d14b2fa8a9,3,0,8192})({d3b2aa93-7e2b-4e0d-8080-67d14b2fa8a9,21,32,16384})({d3b2aa93-7e2b-4e0d-8080-67d14b2fa8a9,-1,0,8192})" runat="server">
        <tr>
            <td class="FieldValue Top">
                <ASP:LinkButton ID="LinkButtonChangeSlots" SkinID="LinkButton" EnableViewState="false" runat="server">[ Change Slots ]</ASP:LinkButton>
            </td>
            <td class="FieldValue Top">
                <ASP:Label ID="LabelChangeSlotsHint" SkinID="Label" EnableViewState="false" runat="server">Change the slots assigned to this Teamspeak service.</ASP:Label>
                <ASP:Panel ID="PanelChangeSlots" Visible="false" runat="server">
                    <table cellpadding="0" cellspacing="0">
                        <tr>
                            <td class="FieldName">
                                <ASP:Label ID="LabelSlots" SkinID="Label" Text="Slots:" EnableViewState="false" runat="server" />
                            </td>
                            <td class="FieldValue NoWrap">
                                <ASP:NumericTextBox ID="NumericTextBoxSlots" SkinID="NumericTextBoxUInt" ToolTip="The number of slots allowed for this Teamspeak service." runat="server" />
                                <ASP:Label ID="LabelPackageSlots" SkinID="Label" runat="server" />
                                <ASP:Button ID="ButtonChangeSlots" SkinID="OKButton" Text="Change" ConfirmMessage="Are you sure you want to change the slots assigned to this Teamspeak service?" runat="server" />
                            </td>
                        </tr>
                    </table>
                </ASP:Panel>
            </td>    
        </tr>
        <tr>
            <td class="TCAdmin_VerticalSpacer" colspan="2">
            </td>
        </tr>
    </ASP:PlaceHolder>
    <ASP:PlaceHolder ID="PlaceHolderChangeOwner" RequiredPermissions="({07405876-e8c2-4b24-a774-4ef57f596384,0,0})({d3b2aa93-7e2b-4e0d-8080-67d14b2fa8a9,3,0,256})({d3b2aa93-7e2b-4e0d-8080-67d14b2fa8a9,21,16,4})({d3b2aa93-7e2b-4e0d-8080-67d14b2fa8a9,21,32,260})({d3b2aa93-7e2b-4e0d-8080-67d14b2fa8a9,3,0,8196})({d3b2aa93-7e2b-4e0d-8080-67d14b2fa8a9,21,32,16388})" runat="server">
        <tr>
            <td class="FieldValue Top">
                <ASP:LinkButton ID="LinkButtonChangeOwner" SkinID="LinkButton" EnableViewState="false" runat="server">[ Change Owner ]</ASP:LinkButton>
            </td>
            <td class="FieldValue Top">
                <ASP:Label ID="LabelChangeOwnerHint" SkinID="Label" EnableViewState="false" runat="server">Change the owner of this Teamspeak service.</ASP:Label>
                <ASP:Panel ID="PanelChangeOwner" Visible="false" runat="server">
                    <table cellpadding="0" cellspacing="0">
                        <tr>
                            <td class="FieldName">
                                <ASP:Label ID="LabelChangeOwner" SkinID="Label" Text="Owner:" EnableViewState="false" runat="server" />
                            </td>
                            <td class="FieldValue">
                                <ASP:Users2 runat="server" ID="UsersServiceOwner" EnableShowAll="false" ShowCurrentUser="true" SkipSecurityOnBind="true" AutoDataBind="false"></ASP:Users2>
                                <ASP:Button ID="ButtonChangeOwner" SkinID="OKButton" Text="Change" ConfirmMessage="Are you sure you want to change the owner of this Teamspeak service?" runat="server" />
                            </td>
                        </tr>
                    </table>
                </ASP:Panel>
            </td>    
        </tr>
        <tr>
            <td class="TCAdmin_VerticalSpacer" colspan="2">
            </td>
        </tr>
    </ASP:PlaceHolder>
    <ASP:PlaceHolder ID="PlaceHolderSetBillindInfo" RequiredPermissions="({07405876-e8c2-4b24-a774-4ef57f596384,0,0})({d3b2aa93-7e2b-4e0d-8080-67d14b2fa8a9,3,0,256})({d3b2aa93-7e2b-4e0d-8080-67d14b2fa8a9,21,16,4})({d3b2aa93-7e2b-4e0d-8080-67d14b2fa8a9,21,32,260})({d3b2aa93-7e2b-4e0d-8080-67d14b2fa8a9,3,0,8196})({d3b2aa93-7e2b-4e0d-8080-67d14b2fa8a9,21,32,16388})" runat="server">
        <tr>
            <td class="FieldValue Top">
                <ASP:LinkButton ID="LinkButtonSetBillingInfo" SkinID="LinkButton" EnableViewState="false" runat="server">[ Set Billing Info ]</ASP:LinkButton>
            </td>
            <td class="FieldValue Top">
                <ASP:Label ID="LabelSetBillingInfoHint" SkinID="Label" EnableViewState="false" runat="server">Set the billing id and status of this Teamspeak service.</ASP:Label>
                <ASP:Panel ID="PanelSetBillingInfo" Visible="false" runat="server">
                    <table cellpadding="0" cellspacing="0">
                        <tr>
                            <td class="FieldName">
                                <ASP:Label ID="LabelBillingId" SkinID="Label" Text="Billing Id:" EnableViewState="false" runat="server" />
                            </td>
                            <td class="FieldValue">
                                <ASP:TextBox ID="TextBoxBillingId" SkinID="TextBox" MaxLength="25" ToolTip="The Teamspeak service's id in your billing software." runat="server" />
                            </td>
                        </tr>
                        <tr>
                            <td class="FieldName">
                                <ASP:Label ID="LabelBillingStatus" SkinID="Label" Text="Billing Status:" EnableViewState="false" runat="server" />
                            </td>
                            <td class="FieldValue">
                                <ASP:DropDownList ID="DropDownListBillingStatus" SkinID="DropDownList" EnumType="TCAdmin.SDK.Resources.Objects.BillingStatus" EnumAssembly="TCAdmin.SDK" ToolTip="The Teamspeak service's status in your billing software." runat="server" />
                                <ASP:Button ID="ButtonSetBillingInfo" SkinID="SaveButton" Text="Save" runat="server" />
                            </td>
                        </tr>
                    </table>
                </ASP:Panel>
            </td>    
        </tr>
        <tr>
            <td class="TCAdmin_VerticalSpacer" colspan="2">
            </td>
        </tr>
    </ASP:PlaceHolder>
    <ASP:PlaceHolder id="PlaceHolderReinstall" visible="false" runat="server">
        <tr>
            <td class="FieldValue Top">
                <ASP:LinkButton ID="LinkButtonReinstall" SkinID="LinkButton" EnableViewState="false" runat="server">[ Reinstall ]</ASP:LinkButton>
            </td>
            <td class="FieldValue Top">
                <ASP:Label id="LabelReinstallTeamSpeak" SkinID="Label" EnableViewState="false" runat="server">Reinstall this Teamspeak service.</ASP:Label>
                <ASP:Panel ID="PanelReinstallService" Visible="false" runat="server">
                    <table cellpadding="0" cellspacing="0">
                        <tr>
                            <td class="FieldName">
                                <ASP:Label ID="LabelServerName" SkinID="Label" Text="Server Name:" EnableViewState="false" runat="server" />
                            </td>
                            <td class="FieldValue">
                                <ASP:TextBox ID="TextBoxServerName" SkinID="TextBox" runat="server" />
                            </td>
                        </tr>
                        <tr>
                            <td class="FieldName Top">
                                <ASP:Label ID="LabelWelcomeMessage" SkinID="Label" Text="Welcome Message:" EnableViewState="false" runat="server" />
                            </td>
                            <td class="FieldValue Top">
                                <ASP:TextBox ID="TextBoxWelcomeMessage" SkinID="TextBox" TextMode="MultiLine" Wrap="false" Columns="4" runat="server" />
                            </td>
                        </tr>
                        <tr id="TRPrivatePassword" runat="server">
                            <td class="FieldName">
                                <ASP:Label ID="LabelPrivatePassword" SkinID="Label" Text="Password:" EnableViewState="false" runat="server" />
                            </td>
                            <td class="FieldValue">
                                <ASP:TextBox ID="TextBoxPrivatePassword" SkinID="TextBox" TextMode="Password" runat="server" />
                            </td>
                        </tr>
                        <tr>
                            <td class="FieldValue" colspan="2">
                                <ASP:Button ID="ButtonReinstall" SkinID="OKButton" Text="Reinstall" ConfirmMessage="Are you sure you want to reinstall this Teamspeak service?" runat="server" />
                            </td>
                        </tr>
                    </table>
                </ASP:Panel>
            </td>    
        </tr>
        <tr>
            <td class="TCAdmin_VerticalSpacer" colspan="2">
            </td>
        </tr>
    </ASP:PlaceHolder>
    
    <asp:PlaceHolder ID="PlaceHolderDeleteService" RequiredPermissions="({07405876-e8c2-4b24-a774-4ef57f596384,0,0})({d3b2aa93-7e2b-4e0d-8080-67d14b2fa8a9,3,0,256})({d3b2aa93-7e2b-4e0d-8080-67d14b2fa8a9,22,16,4})({d3b2aa93-7e2b-4e0d-8080-67d14b2fa8a9,22,32,260})({d3b2aa93-7e2b-4e0d-8080-67d14b2fa8a9,3,0,8196})({d3b2aa93-7e2b-4e0d-8080-67d14b2fa8a9,22,32,16388})({d3b2aa93-7e2b-4e0d-8080-67d14b2fa8a9,-1,0,8192})" runat="server">
    <tr>
        <td class="FieldValue Top">
            <ASP:LinkButton ID="LinkButtonDeleteService" SkinID="LinkButton" EnableViewState="false" runat="server">[ Delete ]</ASP:LinkButton>
        </td>
        <td class="FieldValue Top">
            <ASP:Label ID="LabelDeleteHint" SkinID="Label" EnableViewState="false" runat="server">Delete this Teamspeak service.</ASP:Label>
            <ASP:Panel ID="PanelDeleteSchedule" Visible="false" runat="server">
                <table cellpadding="0" cellspacing="0">
                    <tr>
                        <td class="FieldName">
                            <ASP:Label ID="LabelScheduleDeletion" SkinID="Label" EnableViewState="false" Text="Delete:" runat="server" />
                        </td>
                        <td class="FieldValue">
                            <ASP:RadioButton ID="RadioButtonDeleteNow" SkinID="RadioButton" checked="true" groupname="CreateSchedule" text="Now" AutoPostBack="true" runat="server"/>
                            <ASP:RadioButton ID="RadioButtonDeleteTime" SkinID="RadioButton" groupname="CreateSchedule" text="At the specified time" AutoPostBack="true" runat="server"/>
                        </td>
                    </tr>
                    <tr>
                        <td class="FieldName">
                            <ASP:Label ID="LabelDeleteTime" SkinID="Label" EnableViewState="false" text="Deletion Time:" runat="server"/>
                        </td>
                        <td class="FieldValue">
                            <ASP:DateTimePicker ID="DateTimeDeletionTime" runat="server"/>
                        </td>
                    </tr>
                    <tr>
                        <td class="FieldValue" colspan="2">
                            <ASP:Button ID="ButtonDeleteService" SkinID="DeleteButton" Text="Delete" ConfirmMessage="Are you sure you want to delete this Teamspeak service?" runat="server" />
                        </td>
                    </tr>
                </table>
            </ASP:Panel>
        </td>
    </tr>
    <tr>
        <td class="TCAdmin_VerticalSpacer" colspan="2">
        </td>
    </tr>
    </ASP:PlaceHolder>
    <ASP:PlaceHolder ID="PlaceHolderDetachService" RequiredPermissions="({07405876-e8c2-4b24-a774-4ef57f596384,0,0})" runat="server">
            <tr>
                <td class="FieldValue Top">
                    <ASP:LinkButton ID="LinkButtonDetachService" SkinID="LinkButton" EnableViewState="false" Text="[ Detach ]" runat="server" />
                </td>
                <td class="FieldValue Top">
                    <ASP:Label ID="LabelDetachHint" SkinID="Label" EnableViewState="false" runat="server">Delete this Teamspeak service from the DATABASE ONLY.</ASP:Label>
                    <ASP:Panel ID="PanelDetachService" Visible="false" runat="server">
                        <table cellpadding="0" cellspacing="0">
                            <tr>
                                <td class="FieldValue NoWrap">
                                    <ASP:Label ID="LabelDetachWarning" SkinID="ErrorLabel" EnableViewState="false" Text="Only use this feature if the Teamspeak server is permanently offline." runat="server" />
                                </td>
                            </tr>
                            <tr>
                                <td class="FieldValue">
                                    <ASP:Button ID="ButtonDetachService" SkinID="DeleteButton" Text="Detach" ConfirmMessage="Are you sure you want to delete this Teamspeak service from the database?" runat="server" />
                                </td>
                            </tr>
                        </table>
                    </ASP:Panel>
                </td>
            </tr>
            <tr>
                <td class="TCAdmin_VerticalSpacer" colspan="2">
                </td>
            </tr>
            </ASP:PlaceHolder>
    <tr>
        <td class="Centered" colspan="2">
            <ASP:Message ID="Message1" SkinID="Message" runat="server" />
        </td>
    </tr>
