<%@ Control Language="VB" AutoEventWireup="false" CodeBehind="FileManager.ascx.vb" Inherits="Web.Base.FileManager" %>
<%@ Register Src="../TabToolBar.ascx" TagPrefix="uc1" TagName="TabToolBar" %>
<script type="text/javascript">
    function fileManagerRefresh() {
        var toolbar1 = $find("<%= TabToolBar1.ToolBar.ClientID %>");
        var refresh = toolbar1.findItemByValue("Refresh");
        refresh.click();
    }

    function <%= ClientID %>Resize(){
        TCAdmin.LayoutManager.resizeSplitter('<%= RadSplitter1.ClientID %>');
    }

    function fileManagerPageInit() {
        TCAdmin.LayoutManager.showPageLoadingCover("body");
        TCAdmin.LayoutManager.addHeaderResizeScript(<%= ClientID %>Resize);
        setInterval('TCAdmin.LayoutManager.resizeHeaders(true);',500);
    }
    if(window.FullScreenMode){
        fileManagerPageInit();
    }
</script>
<telerik:RadAjaxManagerProxy ID="RadAjaxManagerProxy1" runat="server">
    <AjaxSettings>
        <telerik:AjaxSetting AjaxControlID="FolderBrowser" >
            <UpdatedControls>
                <telerik:AjaxUpdatedControl ControlID="FolderBrowser" />
                <telerik:AjaxUpdatedControl ControlID="PanelContents" />
            </UpdatedControls>
        </telerik:AjaxSetting>
        <telerik:AjaxSetting AjaxControlID="FolderContents" >
            <UpdatedControls>
                <telerik:AjaxUpdatedControl ControlID="FolderBrowser" />
            </UpdatedControls>
        </telerik:AjaxSetting>
    </AjaxSettings>
</telerik:RadAjaxManagerProxy>
<tcadmin:Panel ID="PanelContainer" runat="server" SkinID="Panel" IsHeaderContainer="true">
    <div>
        <uc1:TabToolBar ID="TabToolBar1" runat="server" />
    </div>
    <div style="overflow:hidden;" DontChangeOverFlow="false">
        <telerik:RadSplitter ID="RadSplitter1" runat="server" SkinID="RadSplitter" BorderSize="0" Orientation="Vertical" VisibleDuringInit="True" PanesBorderSize="0">
            <telerik:RadPane ID="RadPaneLeft" runat="server" WIDTH="200px" SkinID="RadPane">
               <telerik:RadTreeView ID="FolderBrowser" runat="server" SkinID="RadTreeView" />
            </telerik:RadPane>
            <telerik:RadSplitBar ID="RadSplitBar1" runat="server" CollapseMode="Backward" />
            <telerik:RadPane ID="RadPaneRight" runat="server" SkinID="RadPane" Scrolling="None">
                <tcadmin:Panel ID="PanelContents" runat="server" Height="100%">
                    <tcadmin:HiddenField ID="UnSelectableItems" runat="server"/>
                    <tcadmin:HiddenField ID="HiddenFieldRename" runat="server"/>
                    <tcadmin:RadGrid ID="FolderContents" runat="server" SkinID="SimpleGrid" AutoGenerateColumns="False" GridLines="None" AllowMultiRowSelection="True" EnableLinqExpressions="False" Width="100%" Height="100%">
                        <MasterTableView CommandItemDisplay="None" CurrentResetPageIndexAction="SetPageIndexToFirst" DataKeyNames="Name" EditMode="EditForms" EditFormSettings-EditFormType="Template" Width="100%" AllowPaging="True" PageSize="50" AllowFilteringByColumn="True">
                            <Columns>
                                <telerik:GridClientSelectColumn HeaderStyle-Width="40px">
                                    <HeaderStyle Width="40px"></HeaderStyle>
                                </telerik:GridClientSelectColumn>
                                <telerik:GridBoundColumn CurrentFilterFunction="NoFilter" DataField="Name" FilterListOptions="VaryByDataType" ForceExtractValue="None" Visible="False" />
                                <telerik:GridBoundColumn CurrentFilterFunction="NoFilter" DataField="IsDirectory" FilterListOptions="VaryByDataType" ForceExtractValue="None" Visible="False" />
                                <telerik:GridBoundColumn CurrentFilterFunction="NoFilter" DataField="LengthBytes" FilterListOptions="VaryByDataType" ForceExtractValue="None" Visible="False" />
                                <telerik:GridTemplateColumn UniqueName="Name" HeaderText="Name" AutoPostBackOnFilter="True" DataField="Name" >
                                    <ItemTemplate>
                                        <! -- Dir links -->
                                        <tcadmin:ImageButton ID="FolderIcon" TemplateControl="<%# Me %>" SkinID=""  CommandName="ChangeDir" AvailableInDemoMode="True" runat="server" ImageUrl="<%# Eval("IconImage") %>" Visible="<%# CBool(Eval("IsDirectory")) %>" CommandArgument="<%# Eval("FullName") %>" OnClick="GridImageButtonClick" OnLoad="GridLinkButtonLoad" />
                                        <tcadmin:LinkButton ID="Folder" TemplateControl="<%# Me %>" SkinID=""  CommandName="ChangeDir" AvailableInDemoMode="True" runat="server" Text="<%# Eval("Name") %>" Visible="<%# CBool(Eval("IsDirectory")) %>" CommandArgument="<%# Eval("FullName") %>" OnClick="GridLinkButtonClick" OnLoad="GridLinkButtonLoad" />
                                        <! -- File links -->
                                        <tcadmin:Image ID="Icon" TemplateControl="<%# Me %>" SkinID="" runat="server" ImageUrl="<%# Eval("IconImage") %>" Visible="<%# Not CBool(Eval("IsDirectory")) %>" />
                                        <tcadmin:Label ID="Name" TemplateControl="<%# Me %>" SkinID="" runat="server" Text="<%# Eval("Name") %>" Visible="<%# Not CBool(Eval("IsDirectory")) %>" />
                                    </ItemTemplate>
                                    <EditItemTemplate>
                                        <tcadmin:ImageButton ID="FolderIconEdit" TemplateControl="<%# Me %>" SkinID="" CommandName="ChangeDir" runat="server" ImageUrl="<%# Eval("IconImage") %>" Visible="<%# CBool(Eval("IsDirectory")) %>" CommandArgument="<%# Eval("FullName") %>" OnClick="GridImageButtonClick" OnLoad="GridLinkButtonLoad" />
                                        <tcadmin:Image ID="IconEdit" TemplateControl="<%# Me %>" SkinID="" runat="server" ImageUrl="<%# Eval("IconImage") %>" Visible="<%# Not CBool(Eval("IsDirectory")) %>" />                                    
                                        <tcadmin:TextBox ID="EditName" TemplateControl="<%# Me %>" SkinID="" runat="server" Value="<%# Eval("Name") %>" ></tcadmin:TextBox>
                                    </EditItemTemplate>
                                </telerik:GridTemplateColumn>
                                <telerik:GridTemplateColumn UniqueName="Actions" HeaderText="Actions" AllowFiltering="False">
                                    <ItemTemplate>
                                        <tcadmin:ImageButton ID="ImageButtonEdit" TemplateControl="<%# Me %>" SkinID="FileManEdit" CommandName="EditFile" runat="server" AvailableInDemoMode="True" ToolTip="<%# ToolTip_Edit %>" OnLoad="ImageButtonActionLoad" OnClick="ImageButtonProcessAction" />
                                        <tcadmin:ImageButton ID="ImageButtonRename" TemplateControl="<%# Me %>" SkinID="FileManRename" CommandName="Rename" runat="server" ToolTip="<%# ToolTip_Rename %>" OnLoad="ImageButtonActionLoad" OnClick="ImageButtonProcessAction" />
                                        <tcadmin:ImageButton ID="ImageButtonDownload" TemplateControl="<%# Me %>" SkinID="FileManDownload" CommandName="Download" runat="server" ToolTip="<%# ToolTip_Download %>" OnLoad="ImageButtonActionLoad" OnClick="ImageButtonProcessAction" />
                                        <tcadmin:ImageButton ID="ImageButtonExtract" TemplateControl="<%# Me %>" SkinID="FileManExtract" CommandName="Extract" runat="server" ToolTip="<%# ToolTip_Extract %>" OnLoad="ImageButtonActionLoad" OnClick="ImageButtonProcessAction" />
                                        <tcadmin:ImageButton ID="ImageButtonFavorite" TemplateControl="<%# Me %>" SkinID="FileManFav" CommandName="DelFavorite" runat="server" ToolTip="<%# ToolTip_RemoveFavorite %>" OnLoad="ImageButtonActionLoad" OnClick="ImageButtonProcessAction" />
                                        <tcadmin:ImageButton ID="ImageButtonNotFavorite" TemplateControl="<%# Me %>" SkinID="FileManNotFav" CommandName="AddFavorite" runat="server" ToolTip="<%# ToolTip_Favorite %>" OnLoad="ImageButtonActionLoad" OnClick="ImageButtonProcessAction" />
                                        &nbsp;
                                    </ItemTemplate>
                                    <EditItemTemplate>
                                        <tcadmin:LinkButton ID="LinkButtonRenameUpdate" TemplateControl="<%# Me %>" SkinID=""  CommandName="RenameApply" runat="server" style="text-decoration: none;" DisableOnSubmit="False" OnLoad="GridLinkButtonLoad" OnClick="LinkButtonClick">
                                            <tcadmin:Image ID="ImageRenameUpdate" runat="server" SkinID="GridImageUpdate" />
                                            <tcadmin:Label ID="LabelStart" runat="server" onclick="event.cancel=true;event.returnValue=false;event.cancelBubble=true;window.location.href=this.parentNode.getAttribute('href');return false;" Text="Rename"></tcadmin:Label>
                                        </tcadmin:LinkButton>
                                        <tcadmin:LinkButton ID="LinkButtonRenameCancel" TemplateControl="<%# Me %>" SkinID=""  CommandName="RenameCancel" runat="server" style="text-decoration: none;" DisableOnSubmit="False" OnLoad="GridLinkButtonLoad" OnClick="LinkButtonClick">
                                            <tcadmin:Image ID="ImageRenameCancel" runat="server" SkinID="GridImageCancel" />
                                            <tcadmin:Label ID="Label1" runat="server" onclick="event.cancel=true;event.returnValue=false;event.cancelBubble=true;window.location.href=this.parentNode.getAttribute('href');return false;" Text="Cancel"></tcadmin:Label>
                                        </tcadmin:LinkButton>
                                    </EditItemTemplate>
                                </telerik:GridTemplateColumn>
                                <telerik:GridTemplateColumn UniqueName="Size" HeaderText="Size" AutoPostBackOnFilter="True" CurrentFilterFunction="NoFilter" DataField="Length" FilterListOptions="VaryByDataType" ForceExtractValue="None">
                                    <ItemTemplate>
                                        <tcadmin:Label ID="LabelLength" TemplateControl="<%# Me %>" SkinID="" runat="server" Text="<%# Eval("Length") %>" />
                                    </ItemTemplate>
                                </telerik:GridTemplateColumn>
                                <telerik:GridTemplateColumn UniqueName="Created" HeaderText="Created" AutoPostBackOnFilter="True" CurrentFilterFunction="NoFilter" DataField="CreationTimeUtc" FilterListOptions="VaryByDataType" ForceExtractValue="None">
                                    <ItemTemplate>
                                        <tcadmin:Label ID="LabelCreationTime" TemplateControl="<%# Me %>" SkinID="" runat="server" Text="<%# Eval("CreationTimeUtc") %>" />
                                    </ItemTemplate>
                                </telerik:GridTemplateColumn>
                                <telerik:GridTemplateColumn UniqueName="Modified" HeaderText="Modified" AutoPostBackOnFilter="True" CurrentFilterFunction="NoFilter" DataField="LastWriteTimeUtc" FilterListOptions="VaryByDataType" ForceExtractValue="None">
                                    <ItemTemplate>
                                        <tcadmin:Label ID="LabelLastWriteTime" TemplateControl="<%# Me %>" SkinID="" runat="server" Text="<%# Eval("LastWriteTimeUtc") %>" />
                                    </ItemTemplate>
                                </telerik:GridTemplateColumn>
                            </Columns>
                        </MasterTableView>
                        <ClientSettings>
                            <Selecting AllowRowSelect="True" EnableDragToSelectRows="False" />
                            <Scrolling AllowScroll="True" UseStaticHeaders="True" />
                            <ClientEvents OnGridCreated="" OnRowMouseOver="onRowMouseOverNoPointer" OnRowMouseOut="onRowMouseOut" />
                        </ClientSettings>
                    </tcadmin:RadGrid>
                    <tcadmin:TextBox ID="TextBoxEditor" runat="server" SkinID="TextAreaLargeScript" TextMode="MultiLine" Visible="False"></tcadmin:TextBox>
                </tcadmin:Panel>
            </telerik:RadPane>
        </telerik:RadSplitter>
    </div>
</tcadmin:Panel>
<telerik:RadScriptBlock ID="RadScriptBlock1" runat="server">
    <script type="text/javascript">
    function <%= ClientID %>OnRequestStart(sender, eventArgs) {
        var data = $get("<%=UnSelectableItems.ClientID%>").value.split(":");
        eventArgs.set_cancel(Array.indexOf(data, eventArgs.get_itemIndexHierarchical())>=0 && eventArgs.get_tableView().get_currentPageIndex()==0);
    }
    
    function <%= ClientID %>OnRowSelected(sender, eventArgs)
    {
        var data = $get("<%=UnSelectableItems.ClientID%>").value.split(":");
        if ( Array.indexOf(data, eventArgs.get_itemIndexHierarchical())>=0 && eventArgs.get_tableView().get_currentPageIndex()==0 )
        {
            var row = eventArgs.get_gridDataItem().parentNode.rows[eventArgs.get_itemIndexHierarchical()];
            row.className = row.className.replace("rgSelectedRow","");
        }
    }

   
    function <%= ClientID %>OnCommand(sender, eventArgs)
    {
        var argument = eventArgs.get_commandArgument();
        var command = eventArgs.get_commandName();
        if(command == "")
        {
            return true;
        }
        switch (command) {
            case "Rename":
                {
                    var filename = eventArgs.get_commandArgument();
                    eventArgs.set_cancel(true);
                    TCAdmin.ModalDialog.showPrompt('<span>Rename:</span>', '<%= Message_Rename %></span>', <%= ClientID %>ProcessActionCallBack, 330, 160, null, "", filename);
                    return false;
                }
                break;
            default:
                return true;
        }
    }
    
    function <%= ClientID %>ProcessActionCallBack(result)
    {
        if (typeof (result) == "string" && result != "") {
            $get("<%= HiddenFieldRename.ClientID %>").value = result;
            window.CurrentSelect.Direct = true;
            window.CurrentSelect.click();
        }else{
            window.CurrentSelect.Direct=false;
        }
    }
    
    function <%= ClientID %>ResizeSplitter() {
        var leftpane = $find("<%= RadPaneLeft.ClientID %>");
        TCAdmin.LayoutManager.resizeHeaders(true);
        /*TCAdmin.LayoutManager.resizeSplitter('<%= RadSplitter1.ClientID %>');*/
        TCAdmin.LayoutManager.hidePageLoadingCover();
        Sys.Debug.trace("OK!");
    }
    
    </script>
</telerik:RadScriptBlock>
