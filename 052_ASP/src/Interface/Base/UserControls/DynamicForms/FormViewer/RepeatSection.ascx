<%@ Control Language="vb" AutoEventWireup="false" Inherits="Web.Base.RepeatSection" %><% If CanDisplay Then%><tr runat="server" id="TRAddNew">
    <td id="TDAddNewEnableSelection" runat="server" />
    <td colspan="2" class="FieldValue">
            <tcadmin:LinkButton runat="server" ID="LinkButtonAddNew" SkinID="LinkButton" Text="[ {0} ]" OnLoad="LinkButtonLoad" />
        </td>
</tr>
    <asp:Repeater runat="server" ID="RepeaterControl">
        <ItemTemplate>
            <tr class="DynamicFormRepeatSection">
                <% If EnableSelection Then%><td id="TDSelected" runat="server" class="Centered">
                    <tcadmin:CheckBox ID="CheckBoxSelected" SkinID="CheckBox" runat="server" />
                </td>
                <% End If%><td id="TDLabel" runat="server" class="FieldName" colspan="2">
                    <tcadmin:formviewer ID="FormViewer1" runat="server" />
                    <tcadmin:HiddenField runat="server" visible="false" ID="HiddenFieldSource" />
                </td>
                <td class="Top">
                    <tcadmin:LinkButton ID="LinkButtonMoveUp" runat="server" SkinID="LinkButton" Text="[ Move Up ]" CommandName="Up" OnClick="MoveItem" OnLoad="LinkButtonLoad" /><br/>
                    <tcadmin:LinkButton ID="LinkButtonMoveDown" runat="server" SkinID="LinkButton" Text="[ Move Down ]" CommandName="Down" OnClick="MoveItem" OnLoad="LinkButtonLoad" /><br/>
                    <tcadmin:LinkButton ID="LinkButtonDelete" runat="server" SkinID="LinkButton" Text="[ {0} ]" OnClick="DeleteItem" OnLoad="LinkButtonLoad" />
                </td>
            </tr>
        </ItemTemplate>
        <AlternatingItemTemplate>
            <tr class="DynamicFormRepeatSectionAlt">
                <% If EnableSelection Then%><td id="TDSelected" runat="server" class="Centered">
                    <tcadmin:CheckBox ID="CheckBoxSelected" SkinID="CheckBox" runat="server" />
                </td>
                <% End If%><td id="TDLabel" runat="server" class="FieldName" colspan="2">
                    <tcadmin:formviewer ID="FormViewer1" runat="server" />
                    <tcadmin:HiddenField runat="server" visible="false" ID="HiddenFieldSource" />
                </td>
                <td class="Top">
                    <tcadmin:LinkButton ID="LinkButtonMoveUp" runat="server" SkinID="LinkButton" Text="[ Move Up ]" CommandName="Up" OnClick="MoveItem" OnLoad="LinkButtonLoad" /><br/>
                    <tcadmin:LinkButton ID="LinkButtonMoveDown" runat="server" SkinID="LinkButton" Text="[ Move Down ]" CommandName="Down" OnClick="MoveItem" OnLoad="LinkButtonLoad" /><br/>
                    <tcadmin:LinkButton ID="LinkButtonDelete" runat="server" SkinID="LinkButton" Text="[ {0} ]" OnClick="DeleteItem" OnLoad="LinkButtonLoad" />
                </td>
            </tr>
        </AlternatingItemTemplate>
    </asp:Repeater>
<% End If%>
