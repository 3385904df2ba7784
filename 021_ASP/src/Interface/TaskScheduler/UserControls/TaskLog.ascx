<%@ Control Language="vb" AutoEventWireup="false" Inherits="Web.TaskScheduler.TaskLog1" %>
<asp:Panel ID="PanelContainer" runat="server" SkinID="Panel" IsHeaderContainer="true">
    <div>
        <ui:TabToolBar ID="TabToolBar1" runat="server"></ui:TabToolBar>
    </div>
    <div style="display:block;">
        <asp:Repeater ID="RepeaterTaskLog" runat="server">
        <HeaderTemplate>
                <table class="Table StripeTable">
                    <tr class="TCAdmin_GridTitleRow">
                        <td align="center">
                            <asp:Label ID="LabelTaskName" runat="server" SkinID="Label" Text='<%# System.Convert.ToString(Task.Name, System.Globalization.CultureInfo.CurrentCulture) %>'></asp:Label>
                        </td>
                    </tr>
            </HeaderTemplate>
            <ItemTemplate>
                <tr class="TCAdmin_GridRow">
                    <td colspan="2">
                        <div><asp:Label ID="LabelTaskStepName" runat="server" SkinID="Label" EnableViewState="true" Text='<%# System.Convert.ToString(DataBinder.Eval(Container, "DataItem.Name"), System.Globalization.CultureInfo.CurrentCulture) %>'></asp:Label></div>
                        <% If Request.QueryString("debuglog") = "0" Or Not (TCAdmin.SDK.Web.Session.GetCurrentUser.UserType = TCAdmin.SDK.Objects.UserType.Reseller) Then%><%# System.Convert.ToString(DataBinder.Eval(Container, "DataItem.LogHtmlWithDate"), System.Globalization.CultureInfo.CurrentCulture) %>
                        <% Else %><%# System.Convert.ToString(DataBinder.Eval(Container, "DataItem.DebugLogHtmlWithDate"), System.Globalization.CultureInfo.CurrentCulture)%>
                        <% End If %>
                    </td>
                </tr>
            </ItemTemplate>
            <AlternatingItemTemplate>
                <tr class="TCAdmin_GridAlternatingRow">
                    <td colspan="2">
                        <div><asp:Label ID="LabelTaskStepName" runat="server" SkinID="Label" EnableViewState="true" Text='<%# System.Convert.ToString(DataBinder.Eval(Container, "DataItem.Name"), System.Globalization.CultureInfo.CurrentCulture) %>'></asp:Label></div>
                        <% If Request.QueryString("debuglog") = "0" Or Not (TCAdmin.SDK.Web.Session.GetCurrentUser.UserType = TCAdmin.SDK.Objects.UserType.Reseller) Then%><%# System.Convert.ToString(DataBinder.Eval(Container, "DataItem.LogHtmlWithDate"), System.Globalization.CultureInfo.CurrentCulture) %>
                        <% Else %><%# System.Convert.ToString(DataBinder.Eval(Container, "DataItem.DebugLogHtmlWithDate"), System.Globalization.CultureInfo.CurrentCulture)%>
                        <% End If %>
                    </td>
                </tr>
            </AlternatingItemTemplate>
            <FooterTemplate>
                </table>
            </FooterTemplate>
        </asp:Repeater>
    </div>
</asp:Panel>
