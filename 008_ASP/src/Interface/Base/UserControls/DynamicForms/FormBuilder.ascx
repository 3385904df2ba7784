<%@ Import Namespace="TCAdmin.SDK" %>
<%@ Import Namespace="TCAdmin.SDK.Objects" %>
<%@ Control Language="VB" AutoEventWireup="false" Inherits="Web.Base.FormBuilder" CodeBehind="FormBuilder.ascx.vb" %>
<%@ Register Src="~/Interface/Base/UserControls/TabToolbar.ascx" TagName="TabToolBar" TagPrefix="TCAdmin" %>
<telerik:RadCodeBlock ID="RadCodeBlock1" runat="server">
<script type="text/javascript">
    function <%=ClientID%>ResizeSplitter() {
        TCAdmin.LayoutManager.resizeSplitter('<%=RadSplitter1.ClientID%>');
        TCAdmin.LayoutManager.resizeHeaders(true);
    }
    
    function <%=ClientID%>Resize(){
        
        TCAdmin.LayoutManager.resizeSplitter('<%=RadSplitter1.ClientID%>');
    }

    function formBuilderPageInit() {
        TCAdmin.LayoutManager.showPageLoadingCover("body");
        TCAdmin.LayoutManager.addHeaderResizeScript(<%=ClientID%>Resize);
    }
    if(window.FullScreenMode){
        formBuilderPageInit();
    }
</script>
</telerik:RadCodeBlock>
<telerik:RadSplitter ID="RadSplitter1" runat="server" SkinID="RadSplitter" BorderSize="0" Orientation="Vertical" VisibleDuringInit="false" PanesBorderSize="0">
    <telerik:RadPane ID="RadPaneLeft" runat="server" SkinID="RadPane" Width="200px">
        <telerik:RadTreeView  ID="RadTreeViewItems" runat="server" EnableDragAndDrop="true" EnableDragAndDropBetweenNodes="true" 
            SkinID="RadTreeView" AutoPostBack="True">
            <Nodes>
                <telerik:RadTreeNode Text="New Item" Value="__NewItem" AllowDrag="False" Selected="True"></telerik:RadTreeNode>
            </Nodes>
        </telerik:RadTreeView>
    </telerik:RadPane>
    <telerik:RadSplitBar ID="RadSplitBar1" runat="server" CollapseMode="Backward" />
    <telerik:RadPane ID="RadPaneRight" runat="server" SkinID="RadPane">
        <TCAdmin:Panel ID="PanelContainer" runat="server" SkinID="Panel" IsHeaderContainer="true">
            <div>
                <TCAdmin:TabToolBar ID="TabToolBar1" runat="server" />
            </div>
            <div>
                <TCAdmin:Panel ID="PanelWrapper" runat="server">
                    <!-- General -->
                    <TCAdmin:Panel ID="PanelItemInfo" runat="server">
                        <table>
                        <tr>
                            <td class="FieldName">
                                <TCAdmin:Label ID="LabelItemType" runat="server" SkinID="Label" Text="Item Type:" EnableViewState="false" />
                            </td>
                            <td class="FieldValue">
                                <TCAdmin:DropDownList ID="DropDownListItemType" runat="server" EnumAssembly="TCAdmin.SDK"
                                    EnumType="TCAdmin.SDK.Resources.Objects.DynamicFormItemType" AutoPostBack="True"
                                    SkinID="DropDownList" ToolTip="Select the type of item you want to create." />
                            </td>
                        </tr>
                        <TCAdmin:PlaceHolder ID="PlaceHolderVariableInfo" runat="server">
                            <tr>
                                <td class="FieldName">
                                    <TCAdmin:Label ID="LabelVariable" runat="server" SkinID="Label" Text="Variable:" EnableViewState="false"></TCAdmin:Label>
                                </td>
                                <td class="FieldValue">
                                    <TCAdmin:DropDownList ID="DropDownListVariable" runat="server" SkinID="DropDownList" EnableViewState="true"
                                        ToolTip="The variable that will be replaced by this item."></TCAdmin:DropDownList>
                                    <TCAdmin:DropDownList ID="DropDownListRepeaterVariable" runat="server" SkinID="DropDownList" EnableViewState="true" Visible="false"
                                        ToolTip="The variable that will be replaced by this item."></TCAdmin:DropDownList>
                                    <TCAdmin:CheckBox ID="CheckBoxRequired" runat="server" SkinID="CheckBox" Text="Value is required"
                                        ToolTip="Specify if the value is required."></TCAdmin:CheckBox>
                                </td>
                            </tr>
                            <tr>
                                <td class="FieldName">
                                    <TCAdmin:Label ID="LabelRequiredMessage" runat="server" SkinID="Label" Text="Required Message:"
                                        EnableViewState="false"></TCAdmin:Label>
                                </td>
                                <td class="FieldValue">
                                    <TCAdmin:TextBox ID="TextBoxRequiredMessage" runat="server" SkinID="TextBox" DefaultFocus="True"
                                        MaxLength="255" ToolTip="The message shown when the value is required and no value was entered."></TCAdmin:TextBox>
                                </td>
                            </tr>
                        </TCAdmin:PlaceHolder>
                        <TCAdmin:PlaceHolder ID="PlaceHolderParentVariableInfo" runat="server">
                            <tr>
                                <td class="FieldName">
                                    <TCAdmin:Label ID="LabelParentVariable" runat="server" SkinID="Label" Text="Parent Variable:"
                                        EnableViewState="false"></TCAdmin:Label>
                                </td>
                                <td class="FieldValue">
                                    <TCAdmin:DropDownList ID="DropDownListParentVariable" runat="server" SkinID="DropDownList"
                                        EnableViewState="true" ToolTip="This item's parent variable."></TCAdmin:DropDownList>
                                </td>
                            </tr>
                            <tr>
                                <td class="FieldName Top">
                                    <TCAdmin:Label ID="LabelParentVariableValue" runat="server" SkinID="Label" Text="Parent Value:"
                                        EnableViewState="false"></TCAdmin:Label>
                                </td>
                                <td class="FieldValue">
                                    <TCAdmin:TextBox ID="TextBoxParentVariableValue" runat="server" SkinID="TextArea"
                                        maxlength="255" TextMode="MultiLine" ToolTip="The value of the parent variable. This item will only be visible if the parent variable has this value."></TCAdmin:TextBox>
                                </td>
                            </tr>
                        </TCAdmin:PlaceHolder>
                        <TCAdmin:PlaceHolder ID="PlaceHolderLabelAndDescription" runat="server">
                            <tr>
                                <td class="FieldName">
                                    <TCAdmin:Label ID="LabelItemLabel" runat="server" SkinID="Label" Text="Label:" EnableViewState="false"></TCAdmin:Label>
                                </td>
                                <td class="FieldValue">
                                    <TCAdmin:TextBox ID="TextBoxLabel" runat="server" SkinID="TextBox" DefaultFocus="True"
                                        MaxLength="255" ToolTip="The text shown as a label for this item."></TCAdmin:TextBox>
                                </td>
                            </tr>
                            <tr>
                                <td class="FieldName Top">
                                    <TCAdmin:Label ID="LabelDescription" runat="server" SkinID="Label" Text="Description:" EnableViewState="false">
                                    </TCAdmin:Label>
                                </td>
                                <td class="FieldValue">
                                    <TCAdmin:TextBox ID="TextBoxDescription" runat="server" SkinID="TextArea" MaxLength="255"
                                        TextMode="MultiLine" ToolTip="The text that is shown to the user to describe this item. HTML is allowed."></TCAdmin:TextBox>
                                </td>
                            </tr>
                        </TCAdmin:PlaceHolder>
                        <TCAdmin:PlaceHolder ID="PlaceHolderItemConfig" runat="server" EnableViewState="false">
                        </TCAdmin:PlaceHolder>
                        <tr>
                            <td class="TCAdmin_VerticalSpacer" colspan="2">
                            </td>
                        </tr>
                        </table>
                    </TCAdmin:Panel>
                </TCAdmin:Panel>
            </div>
        </TCAdmin:Panel>     
    </telerik:RadPane>
</telerik:RadSplitter>
