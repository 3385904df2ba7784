<%@ control language="vb" codebehind="SupportTicketDetails.ascx.vb" inherits="Web.Support.SupportTicketDetails" %>
<%@ Register TagPrefix="TCAdmin" Namespace="TCAdmin.SDK.Web.UI" Assembly="TCAdmin.SDK.Web" %>
<%@ Register TagPrefix="TCAdmin" TagName="ToolBar" Src="~/Interface/Base/UserControls/TabToolBar.ascx" %>
<%@ Register TagPrefix="TCAdmin" TagName="ObjectSelectionUsers" Src="~/Interface/Base/UserControls/ObjectSelection/Users.ascx" %>
<%@ Register TagPrefix="telerik" Namespace="Telerik.Web.UI" Assembly="Telerik.Web.UI" %>
<telerik:RadAjaxManagerProxy runat="server" ID="RadAjaxManager1" />
<TCAdmin:Panel runat="server" ID="PanelContainer" SkinID="Panel" IsHeaderContainer="true">
<div>
    <telerik:RadTabStrip runat="server" ID="RadTabStripSupportTicketDetails" SkinID="RadTabStrip" MultiPageID="RadMultiPageSupportTicketDetails" SelectedIndex="0">
        <Tabs>
            <telerik:RadTab runat="server" ID="TabSupportTicketDetails" Text="Ticket Details" PageViewID="PageViewSupportTicketDetails" />
            <telerik:RadTab runat="server" ID="TabSupportTicketNotes" Text="Private Notes" PageViewID="PageViewSupportTicketNotes" />
            <telerik:RadTab runat="server" ID="TabSupportTicketOptions" Text="Options" PageViewID="PageViewSupportTicketOptions" />
        </Tabs>
    </telerik:RadTabStrip>
    <TCAdmin:ToolBar runat="server" ID="TabToolBar1" />
</div>
<div style="display:block;">
<telerik:RadMultiPage runat="server" ID="RadMultiPageSupportTicketDetails" SkinID="RadMultiPage" SelectedIndex="0">
        <telerik:RadPageView runat="server" ID="PageViewSupportTicketDetails" SkinID="RadPageView" Selected="true">
            <TCAdmin:Panel runat="server" ID="PanelDetailsContainer">
            <table cellspacing="0" cellpadding="0" border="0" class="Table">
                <tr>
                    <td class="TCAdmin_VerticalSpacer" colspan="2">
                    </td>
                </tr>
                <tr runat="server" id="TRTicketUser" visible="false">
                    <td class="FieldName">
                        <TCAdmin:Label runat="server" ID="LabelTicketUser" SkinID="Label" EnableViewState="false" Text="User:" />
                    </td>
                    <td class="FieldValue">
                        <TCAdmin:ObjectSelectionUsers runat="server" ID="UsersTicketUser" SkipSecurityOnBind="true" ShowSubAdmins="false" ShowAdmins="false" AutoPostBack="true" />
                    </td>
                </tr>
                <tr>
                    <td class="FieldName">
                        <TCAdmin:Label runat="server" ID="LabelDepartment" SkinID="Label" EnableViewState="false" Text="Department:" />
                    </td>
                    <td class="FieldValue">
                        <TCAdmin:DropDownList runat="server" ID="DropDownListDepartment" SkinID="DropDownList" DataTextField="Name" DataValueField="SupportCategoryId" /><TCAdmin:Label runat="server" ID="LabelDepartmentDisplay" SkinID="Label" Visible="False" />
                    </td>
                </tr>
                <tr>
                    <td class="FieldName">
                        <TCAdmin:Label runat="server" ID="LabelPriority" SkinID="Label" EnableViewState="false" Text="Priority:" />
                    </td>
                    <td class="FieldValue">
                        <TCAdmin:DropDownList runat="server" ID="DropDownListPriority" SkinID="DropDownList" EnumAssembly="TCAdmin.Support.SDK" EnumType="TCAdmin.Support.SDK.Resources.Objects.SupportTicketPriority" />
                        <TCAdmin:Label runat="server" ID="LabelPriorityDisplay" SkinID="Label" Visible="False" EnumAssembly="TCAdmin.Support.SDK" EnumType="TCAdmin.Support.SDK.Resources.Objects.SupportTicketPriority" />
                    </td>
                </tr>
                <tr runat="server" id="TRStatus">
                    <td class="FieldName">
                        <TCAdmin:Label runat="server" ID="LabelStatus" SkinID="Label" EnableViewState="false" Text="Status:" />
                    </td>
                    <td class="FieldValue">
                        <TCAdmin:Label runat="server" ID="LabelStatusDisplay" SkinID="Label" EnumAssembly="TCAdmin.Support.SDK" EnumType="TCAdmin.Support.SDK.Resources.Objects.SupportTicketStatus" />
                    </td>
                </tr>
                <tr>
                    <td class="FieldName">
                        <TCAdmin:Label runat="server" ID="LabelRelatedService" SkinID="Label" EnableViewState="false" Text="Related Service:" />
                    </td>
                    <td class="FieldValue">
                        <TCAdmin:DropDownList runat="server" ID="DropDownListRelatedService" SkinID="DropDownList" DataTextField="Name" DataValueField="UniqueId" />
                        <TCAdmin:Label runat="server" ID="LabelRelatedServiceDisplay" SkinID="Label" Visible="False" />
                        <TCAdmin:HyperLink runat="server" ID="HyperLinkRelatedService" SkinID="HyperLink" Visible="false" Target="_blank" />
                    </td>
                </tr>
                <tr>
                    <td class="FieldName">
                        <TCAdmin:Label runat="server" ID="LabelSubject" SkinID="Label" EnableViewState="false" Text="Subject:" />
                    </td>
                    <td class="FieldValue">
                        <TCAdmin:TextBox runat="server" ID="TextBoxSubject" SkinID="TextBox" />
                        <div class="Validator"><TCAdmin:RequiredFieldValidator runat="server" ID="RequiredFieldValidatorSubject" ControlToValidate="TextBoxSubject" ValidationGroup="NewTicket" ErrorMessage="The subject is required." Display="Dynamic" SetFocusOnError="True"  /></div>
                        <TCAdmin:Label runat="server" ID="LabelSubjectDisplay" SkinID="Label" Visible="False" />
                    </td>
                </tr>
                <tr runat="server" id="TRMessage">
                    <td class="FieldName Top">
                        <TCAdmin:Label runat="server" ID="LabelMessage" SkinID="Label" EnableViewState="false" Text="Message:" />
                    </td>
                    <td class="FieldValue">
                        <div class="TextAreaLargeWrapper">
                        <TCAdmin:TextBox TextMode="MultiLine" runat="server" ID="TextBoxMessage" SkinID="TextAreaLargeText" />
                        <div class="Validator"><TCAdmin:RequiredFieldValidator runat="server" ID="RequiredFieldValidatorMessage" ControlToValidate="TextBoxMessage" ValidationGroup="NewTicket" ErrorMessage="The message is required." Display="Dynamic" SetFocusOnError="True"  />
                        </div></div>
                    </td>
                </tr>
                <tr runat="server" id="TRAttachment">
                    <td class="FieldName">
                        <TCAdmin:Label runat="server" ID="LabelAttachment" SkinID="Label" EnableViewState="false" Text="Attachment:" />
                    </td>
                    <td class="FieldValue">
                        <asp:FileUpload runat="server" ID="FileUploadAttachment" />&nbsp;<TCAdmin:Label runat="server" ID="LabelAttachmentLimits" SkinID="ErrorLabel" />
                    </td>
                </tr>
                <asp:Repeater runat="server" ID="RepeaterTicketHistory" Visible="false">
                <HeaderTemplate>
                            <TCAdmin:Label runat="server" SkinID="Label" ID="LabelTicketHistory" Text='<%# Message_TicketHistory %>' />
                            </td>
                        </tr>
                </HeaderTemplate>
                <ItemTemplate>
                    <tr class="TCAdmin_GridHeaderSubHeader">
                        <td>
                            <TCAdmin:Label runat="server" SkinID="Label" ID="LabelReplyUser" Text='<%#: DataBinder.Eval(Container, "DataItem.OwnerFullDisplayName") %>' />
                        </td>
                        <td align="right">
                            <TCAdmin:Label runat="server" SkinID="Label" ID="LabelReplyDate" Text='<%# DataBinder.Eval(Container, "DataItem.CreatedOn") %>' />
                        </td>
                    </tr>
                    <tr class="<%# IIf(DataBinder.Eval(Container, "DataItem.IsAdminReply"), "TCAdmin_GridRow", "TCAdmin_GridHoverRow") %>">
                        <td colspan="2">
                            <div class="TextAreaLargeWrapper"><pre style="white-space: pre-wrap;"><TCAdmin:Label runat="server" SkinID="Label" ID="LabelReplyMessage" Text='<%#: DataBinder.Eval(Container, "DataItem.Message") %>' EnableViewState="True" /></pre></div>
                            <asp:Repeater runat="server" ID="RepeaterAttachments" DataSource='<%# DataBinder.Eval(Container, "DataItem.Attachments") %>'>
                                <ItemTemplate>
                                    <div class="TCAdmin_Attachment"><TCAdmin:HyperLink runat="server" SkinID="HyperLink" ID="HyperLinkDownloadAttachment" NavigateUrl='<%# String.Format("~/Interface/Support/DownloadAttachment.ashx?ticketid={1}&replyid={2}&attachid={3}&http-compress=false", DataBinder.Eval(Container, "DataItem.UserId"), DataBinder.Eval(Container, "DataItem.TicketId"), DataBinder.Eval(Container, "DataItem.ReplyId"), DataBinder.Eval(Container, "DataItem.AttachId")) %>'><TCAdmin:Image runat="server" ImageUrl='<%# GetFileIcon(DataBinder.Eval(Container, "DataItem.FileName")) %>' ID="ImageIcon" /><TCAdmin:Label runat="server" SkinID="Label" ID="LabelAttachment" Text='<%#: DataBinder.Eval(Container, "DataItem.FileName")%>' /></TCAdmin:HyperLink></div>
                                </ItemTemplate>
                            </asp:Repeater>
                        </td>
                    </tr>
                </ItemTemplate>
                <AlternatingItemTemplate>
                    <tr class="TCAdmin_GridHeaderSubHeader">
                        <td>
                            <TCAdmin:Label runat="server" SkinID="Label" ID="LabelReplyUser" Text='<%#: DataBinder.Eval(Container, "DataItem.OwnerFullDisplayName") %>' />
                        </td>
                        <td align="right">
                            <TCAdmin:Label runat="server" SkinID="Label" ID="LabelReplyDate" Text='<%# DataBinder.Eval(Container, "DataItem.CreatedOn") %>' />
                        </td>
                    </tr>
                    <tr class="<%# IIf(DataBinder.Eval(Container, "DataItem.IsAdminReply"), "TCAdmin_GridAlternatingRow", "TCAdmin_GridHoverRow") %>">
                        <td colspan="2">
                            <div class="TextAreaLargeWrapper"><pre style="white-space: pre-wrap;"><TCAdmin:Label runat="server" SkinID="Label" ID="LabelReplyMessage" Text='<%#: DataBinder.Eval(Container, "DataItem.Message") %>' EnableViewState="True" /></pre></div>
                            <asp:Repeater runat="server" ID="RepeaterAttachments" DataSource='<%# DataBinder.Eval(Container, "DataItem.Attachments") %>'>
                                <ItemTemplate>
                                    <div class="TCAdmin_Attachment"><TCAdmin:HyperLink runat="server" SkinID="HyperLink" ID="HyperLinkDownloadAttachment" NavigateUrl='<%# String.Format("~/Interface/Support/DownloadAttachment.ashx?ticketid={1}&replyid={2}&attachid={3}&http-compress=false", DataBinder.Eval(Container, "DataItem.UserId"), DataBinder.Eval(Container, "DataItem.TicketId"), DataBinder.Eval(Container, "DataItem.ReplyId"), DataBinder.Eval(Container, "DataItem.AttachId")) %>'><TCAdmin:Image runat="server" ImageUrl='<%# GetFileIcon(DataBinder.Eval(Container, "DataItem.FileName")) %>' ID="ImageIcon" /><TCAdmin:Label runat="server" SkinID="Label" ID="LabelAttachment" Text='<%#: DataBinder.Eval(Container, "DataItem.FileName")%>' /></TCAdmin:HyperLink></div>
                                </ItemTemplate>
                            </asp:Repeater>
                        </td>
                    </tr>
                </AlternatingItemTemplate>
                <FooterTemplate>
                    </table>
                </FooterTemplate>
                </asp:Repeater>
                    </td>
                </tr>
            </table>
            </TCAdmin:Panel>
        </telerik:RadPageView>
        <telerik:RadPageView runat="server" ID="PageViewSupportTicketNotes" SkinID="RadPageView">
            <TCAdmin:Panel runat="server" ID="PanelNotesContainer">
            <table cellspacing="0" cellpadding="0" border="0" class="Table">
                <tr>
                    <td class="TCAdmin_VerticalSpacer" colspan="2">
                    </td>
                </tr>
                <tr runat="server" id="TRPrivateNote">
                    <td class="FieldName Top">
                        <TCAdmin:Label runat="server" ID="LabelPrivateNote" SkinID="Label" EnableViewState="false" Text="Private Note:" />
                    </td>
                    <td class="FieldValue">
                        <div class="TextAreaLargeWrapper">
                        <TCAdmin:TextBox TextMode="MultiLine" runat="server" ID="TextBoxPrivateNote" SkinID="TextAreaLargeText" />
                        <div class="Validator"><TCAdmin:RequiredFieldValidator runat="server" ID="RequiredFieldValidatorPrivateNote" ControlToValidate="TextBoxPrivateNote" ValidationGroup="TicketNotes" ErrorMessage="The private note is required." Display="Dynamic" SetFocusOnError="True"  />
                        </div></div>
                    </td>
                </tr>
                <asp:Repeater runat="server" ID="RepeaterTicketNotes" Visible="false">
                <HeaderTemplate>
                            <TCAdmin:Label runat="server" SkinID="Label" ID="LabelTicketNotes" Text='<%# Message_TicketNotes %>' />
                            </td>
                        </tr>
                </HeaderTemplate>
                <ItemTemplate>
                    <tr class="TCAdmin_GridHeaderSubHeader">
                        <td>
                            <TCAdmin:Label runat="server" SkinID="Label" ID="LabelReplyUser" Text='<%#: DataBinder.Eval(Container, "DataItem.OwnerFullDisplayName") %>' />
                        </td>
                        <td align="right">
                            <TCAdmin:Label runat="server" SkinID="Label" ID="LabelReplyDate" Text='<%# DataBinder.Eval(Container, "DataItem.CreatedOn") %>' />
                        </td>
                    </tr>
                    <tr class="TCAdmin_GridRow">
                        <td colspan="2">
                            <div class="TextAreaLargeWrapper"><pre style="white-space: pre-wrap;"><TCAdmin:Label runat="server" SkinID="Label" ID="LabelReplyMessage" Text='<%#: DataBinder.Eval(Container, "DataItem.Message") %>' EnableViewState="True" /></pre></div>
                        </td>
                    </tr>
                </ItemTemplate>
                <AlternatingItemTemplate>
                    <tr class="TCAdmin_GridHeaderSubHeader">
                        <td>
                            <TCAdmin:Label runat="server" SkinID="Label" ID="LabelReplyUser" Text='<%#: DataBinder.Eval(Container, "DataItem.OwnerFullDisplayName") %>' />
                        </td>
                        <td align="right">
                            <TCAdmin:Label runat="server" SkinID="Label" ID="LabelReplyDate" Text='<%# DataBinder.Eval(Container, "DataItem.CreatedOn") %>' />
                        </td>
                    </tr>
                    <tr class="TCAdmin_GridAlternatingRow">
                        <td colspan="2">
                            <div class="TextAreaLargeWrapper"><pre style="white-space: pre-wrap;"><TCAdmin:Label runat="server" SkinID="Label" ID="LabelReplyMessage" Text='<%#: DataBinder.Eval(Container, "DataItem.Message") %>' EnableViewState="True" /></pre></div>
                        </td>
                    </tr>
                </AlternatingItemTemplate>
                <FooterTemplate>
                    </table>
                </FooterTemplate>
                </asp:Repeater>
                    </td>
                </tr>
            </table>
            </TCAdmin:Panel>
        </telerik:RadPageView>
        <telerik:RadPageView runat="server" ID="PageViewSupportTicketOptions" SkinID="RadPageView">
            <table cellspacing="0" cellpadding="0" border="0" class="Table">
                <tr>
                    <td class="TCAdmin_VerticalSpacer" colspan="2">
                    </td>
                </tr>
                <tr>
                    <td class="FieldName">
                        <TCAdmin:Label runat="server" ID="LabelOptionsDepartment" SkinID="Label" EnableViewState="false" Text="Department:" />
                    </td>
                    <td class="FieldValue">
                        <TCAdmin:DropDownList runat="server" ID="DropDownListOptionsDepartment" SkinID="DropDownList" DataTextField="Name" DataValueField="SupportCategoryId" />
                    </td>
                </tr>
                <tr>
                    <td class="FieldName">
                        <TCAdmin:Label runat="server" ID="LabelOptionsPriority" SkinID="Label" EnableViewState="false" Text="Priority:" />
                    </td>
                    <td class="FieldValue">
                        <TCAdmin:DropDownList runat="server" ID="DropDownListOptionsPriority" SkinID="DropDownList" EnumAssembly="TCAdmin.Support.SDK" EnumType="TCAdmin.Support.SDK.Resources.Objects.SupportTicketPriority" />
                    </td>
                </tr>
                <tr>
                    <td class="FieldName">
                        <TCAdmin:Label runat="server" ID="LabelOptionsStatus" SkinID="Label" EnableViewState="false" Text="Status:" />
                    </td>
                    <td class="FieldValue">
                        <TCAdmin:DropDownList runat="server" ID="DropDownListOptionsStatus" SkinID="DropDownList" EnumAssembly="TCAdmin.Support.SDK" EnumType="TCAdmin.Support.SDK.Resources.Objects.SupportTicketStatus" />
                    </td>
                </tr>
                <tr>
                    <td class="FieldName">
                        <TCAdmin:Label runat="server" ID="LabelOptionsRelatedService" SkinID="Label" EnableViewState="false" Text="Related Service:" />
                    </td>
                    <td class="FieldValue">
                        <TCAdmin:DropDownList runat="server" ID="DropDownListOptionsRelatedService" SkinID="DropDownList" />
                    </td>
                </tr>
                <tr>
                    <td class="FieldName">
                        <TCAdmin:Label runat="server" ID="LabelOptionsSubject" SkinID="Label" EnableViewState="false" Text="Subject:" />
                    </td>
                    <td class="FieldValue">
                        <TCAdmin:TextBox runat="server" ID="TextBoxOptionsSubject" SkinID="TextBox" />
                        <div class="Validator"><TCAdmin:RequiredFieldValidator runat="server" ID="RequiredFieldValidatorOptionsSubject" ControlToValidate="TextBoxOptionsSubject" ValidationGroup="TicketOptions" ErrorMessage="The subject is required." Display="Dynamic" SetFocusOnError="True"  /></div>
                    </td>
                </tr>
                <tr>
                    <td class="FieldName">
                        <TCAdmin:Label runat="server" ID="LabelAssignedTo" SkinID="Label" EnableViewState="false" Text="Assigned To:" />
                    </td>
                    <td class="FieldValue">
                        <TCAdmin:ObjectSelectionUsers runat="server" ID="UsersAssignedTo" AutoDataBind="false" />
                    </td>
                </tr>
                <tr>
                    <td class="TCAdmin_VerticalSpacer" colspan="2">
                    </td>
                </tr>
            </table>
        </telerik:RadPageView>
    </telerik:RadMultiPage>
</div>
</TCAdmin:Panel>
<telerik:RadScriptBlock runat="server" ID="RadScriptBlock1">
<script type="text/javascript">
function <%= Me.ClientID %>AjaxRequestStart(sender, args){
    var tab = $find("<%= RadTabStripSupportTicketDetails.ClientID %>");

    if(tab.get_selectedTab().get_index()==0){
        if($get("<%= FileUploadAttachment.ClientID %>") && $get("<%= FileUploadAttachment.ClientID %>").value){
            args.set_enableAjax(false);
        }
    }
}

function <%= Me.ClientID %>UpdateToolBarButtons(){
    var tab = $find("<%= RadTabStripSupportTicketDetails.ClientID %>");
    var tb = $find("<%= Me.TabToolBar1.ToolBar.ClientID %>");

    switch(tab.get_selectedTab().get_index()){
        case 0:
            tb.findButtonByName("AddNote").set_visible(true);
            tb.findButtonByName("EditOptions").set_visible(false);
            break;
        case 1:
            tb.findButtonByName("AddNote").set_visible(false);
            tb.findButtonByName("EditOptions").set_visible(false);
            break;
        case 2:
            tb.findButtonByName("AddNote").set_visible(false);
            tb.findButtonByName("EditOptions").set_visible(true);
            break;
    }
}

</script>
</telerik:RadScriptBlock>
