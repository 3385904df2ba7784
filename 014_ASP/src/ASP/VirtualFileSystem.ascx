<%@ Control Language="VB" AutoEventWireup="false" Inherits="Web.Base.VirtualFileSystem" %>
<div class="Panel" runat="server">    
    <ul class="TCAdmin_ImageButtons">
        <li>       
        <asp:ImageButton runat="server" CausesValidation="False" AlternateText="Create Folder" ImageUrl="~/Images/Icons/folder-add.png" id="ImageButtonCreateFolder" OnClientClick="return ShowCreateFolder();" /></li>
        <li>
            <asp:ImageButton runat="server" AlternateText="Go Up" CausesValidation="False" ImageUrl="~/Images/Icons/folder-up.png" ID="ImageButtonParentFolder"  /></li>
    </ul>    
    <telerik:RadToolBar runat="server" ID="RadToolBar_Files" CausesValidation="False" OnButtonClick="RadToolBar_Files_OnClick" Visible="False" OnClientButtonClicking="CheckConfirm" >
            <Items>                
                <telerik:RadToolBarButton Text="Delete" Value="Delete" ID="RadToolbarButton_Delete" ImageUrl="~/Images/Icons/delete.png" CausesValidation="False" AccessKey="46"  />
                <telerik:RadToolBarSplitButton runat="server" ID="RadToolbarMenu_FileMove" CausesValidation="False">
                    <Buttons>
                    <telerik:RadToolBarButton  Text="Move To..." Value="Move" ID="RadToolbarButton_FileMove"  ImageUrl="~/Images/Icons/textfield-delete.png" CausesValidation="False" />
                    </Buttons>                
                </telerik:RadToolBarSplitButton>
                <telerik:RadToolBarButton Text="Copy To..." Value="Copy" ID="RadToolbarButton_FileCopy" ImageUrl="~/Images/Icons/books.png" CausesValidation="False"/>
                <telerik:RadToolBarSplitButton runat="server" ID="RadToolbarMenu_FilePacks" CausesValidation="False">
                    <Buttons>
                    <telerik:RadToolBarButton Text="Zip Files" Value="Zip" ID="RadToolbarButton_FileZip"  ImageUrl="~/Images/Icons/compress.png" CausesValidation="False" />
                    </Buttons>                
                </telerik:RadToolBarSplitButton>                                            
            </Items>                        
    </telerik:RadToolBar>                          
        <asp:Panel runat="server" ID="PanelFileNavigation">
            <div class="TCAdmin_FlashMessage" runat="server" id="flashMessage" visible="False">
                <asp:Label runat="server" ID="LabelFlashMessage"></asp:Label></div>
        <asp:GridView runat="server" ID="GridViewFiles" AutoGenerateColumns="False" 
                SkinID="GridView" EmptyDataText="The requested directory does not exist." 
                width="100%" AllowPaging="True" OnDataBound="GridViewFiles_OnDataBound" 
                OnPageIndexChanging="GridViewFiles_OnPageIndexChanging" 
                AllowSorting="True" OnSorting="GridViewFiles_Sorting" OnRowDataBound="GridViewFiles_OnRowDataBound">
            <AlternatingRowStyle CssClass="TCAdmin_ListingRow2" />
            <RowStyle CssClass="TCAdmin_ListingRow1" />
            <Columns>
                <asp:TemplateField AccessibleHeaderText="Select All">
                    <HeaderTemplate>
                        <asp:CheckBox runat="server" ID="SelectAllCheckBox" ToolTip="Select/Deselect All Files" onclick="ToggleSelectedFiles();" />
                    </HeaderTemplate>
                    <ItemTemplate>
                        <asp:CheckBox runat="server" ID="SelectFileCheckBox" onclick="ContinueSelect(this);" />
                    </ItemTemplate>
                    <ItemStyle Width="1%" />
                </asp:TemplateField>                
                <asp:TemplateField HeaderText="Name" SortExpression="Name">
                    <ItemTemplate>
                        <asp:ImageButton runat="server" ID="ImageButtonEdit"  AlternateText='<%# Ctype(Container.DataItem, System.IO.FileSystemInfo).Name %>' Visible="False" ImageUrl="~/Images/Icons/edit.png" />                        
                        <asp:ImageButton runat="server" ID="ImageButtonDownload" CausesValidation="False" AlternateText="Download File" ImageUrl="~/Images/Icons/downloads.png" Visible="False" />
                        <asp:Image runat="server" ID="ImageFolder" ImageUrl="~/Images/Icons/folder.png" AlternateText="Folder" 
                            Visible="False" width="16" height="16" 
                            ImageAlign="AbsMiddle" />
                        <asp:Image runat="server" ID="ImageFile" ImageUrl="~/Images/Icons/document.png" AlternateText="File" 
                            Visible="False" width="16" height="16" 
                            ImageAlign="AbsMiddle" />
                        <asp:HyperLink runat="server" ID="HyperLinkFolder" Text='<%# sm(Ctype(Container.DataItem, System.IO.FileSystemInfo).Name) %>' Visible="False" />
                        <asp:HyperLink runat="server" ID="HyperLinkFile" Text='<%# Ctype(Container.DataItem, System.IO.FileSystemInfo).Name %>' Visible="False" />                        
                        <asp:Label runat="server" ID="LabelFileEdit" Visible="False" Text='<%# Ctype(Container.DataItem, System.IO.FileSystemInfo).Name %>' />
                    </ItemTemplate>
                    <ItemStyle CssClass="TCAdmin_RadToolBarWrap" />
                    
                <HeaderStyle CssClass="TCAdmin_RadToolBarWrap" />
                </asp:TemplateField>
                <asp:BoundField DataField="LastWriteTime" HeaderText="Modified" 
                    SortExpression="LastWriteTime">
                    <ItemStyle CssClass="TCAdmin_ListingDate" />
                </asp:BoundField>
                <asp:TemplateField HeaderText="Size" SortExpression="Size">
                    <ItemTemplate>
                        <asp:Image runat="server" ID="ImageEmpty" ImageUrl="~/Images/Blank.gif" Width="16px" 
                            Height="16px" AlternateText=""/>
                    </ItemTemplate>
                    <ItemStyle Width="1%" HorizontalAlign="Center" />
                </asp:TemplateField>                                
            </Columns>
                <PagerStyle CssClass="TCAdmin_Pager" />
                <HeaderStyle CssClass="TCAdmin_ListingHeader" />
        </asp:GridView>
    </asp:Panel>
    <asp:Panel runat="server" ID="PanelUpload" style="display:none;" DefaultButton="ImageButtonUpload">
        <h3><asp:Label runat="server" ID="LabelUploadFile">Upload File</asp:Label></h3>
        <div class="TCAdmin_FlashMessage">The maximum upload file size is 3MB. Files larger than this maximum will not be uploaded. If required, this size limit can be adjusted using values configured in the root web.config file.</div>
        <table cellpadding="0" cellspacing="0" class="TCAdmin_Form" width="100%">
            <tr>
            <td class="FieldName">
            <asp:Label runat="server" ID="LabelFile" SkinID="Label" Text="File:"></asp:Label></td>
            <td class="FieldValue">
            <asp:FileUpload ID="FilePath" UseSubmitBehavior="False" runat="server" />
                <div class="Validator">
                <asp:RequiredFieldValidator ID="FilePathRequired" runat="server" 
                        ControlToValidate="FilePath" ValidationGroup="Upload" Display="Dynamic" 
                        ErrorMessage="The file to upload is required."></asp:RequiredFieldValidator></div>
                        </td>
                        </tr>
            <tr>
            <td class="FieldName">
            <asp:Label 
                    runat="server" ID="LabelUploadDesc" SkinID="HelpText">Browse for the file to upload.</asp:Label></td>
            </tr>
            <tr>
                <td class="TCAdmin_VerticalSpacer2" colspan="2">
                </td>
            </tr>
            </table>
            <ul class="TCAdmin_ImageButtons">                
                <li><asp:ImageButton ValidationGroup="Upload" runat="server" ID="ImageButtonUpload" 
                        AlternateText="Upload" ImageUrl="~/Images/Icons/save-upload.png" 
                        CausesValidation="True" Visible="False" 
                        onclick="ImageButtonUpload_Click"  /></li>
                <li><asp:ImageButton runat="server" AlternateText="Cancel" 
                        CausesValidation="False" ImageUrl="~/Images/Icons/cancel.png" 
                        ID="ImageButtonCancelUpload"  OnClientClick="CancelCreate()" /></li>            
            </ul>    
    </asp:Panel>
    <asp:Panel runat="server" ID="PanelFolder" style="display:none;" DefaultButton="ImageButtonCreate">
        <h3>Create Folder</h3>
        <table cellpadding="0" cellspacing="0" class="TCAdmin_Form" width="100%">
            <tr>
            <td class="FieldName">
            <asp:Label runat="server" ID="LabelFolder" SkinID="Label" Text="Folder:"></asp:Label></td>
            <td class="FieldValue">
            <asp:TextBox runat="server" SkinID="TextBox" ValidationGroup="CreateFolder" 
                    ID="TextBoxFolderName" MaxLength="255" />
                <div class="Validator">
                <asp:CustomValidator 
                        ValidationGroup="CreateFolder" ID="FolderNameValidator" runat="server" 
                        ControlToValidate="TextBoxFolderName" Display="Dynamic" SetFocusOnError="True" 
                        ErrorMessage="The Folder name is required." ClientValidationFunction="ValidateFolderName" 
                        ValidateEmptyText="True"></asp:CustomValidator></div>
                        </td>
                        </tr>
            <tr>
            <td class="FieldName">
            <asp:Label SkinID="HelpText" runat="server" ID="LabelFolderDescription" 
                    Text="Enter a name for your new folder."></asp:Label></td>
            </tr>
            <tr>
                <td class="TCAdmin_VerticalSpacer2" colspan="2">
                </td>
            </tr>
            </table>
            <ul class="TCAdmin_ImageButtons">                
                <li><asp:ImageButton ValidationGroup="CreateFolder" runat="server" ID="ImageButtonCreate" 
                        AlternateText="Create" ImageUrl="~/Images/Icons/save.png" 
                        CausesValidation="True" onclick="ImageButtonCreate_Click" /></li>
                <li><asp:ImageButton runat="server" AlternateText="Cancel" 
                        CausesValidation="False" ImageUrl="~/Images/Icons/cancel.png" 
                        ID="ImageButtonCancelCreate"  OnClientClick="CancelCreate()" /></li>            
            </ul>    
    </asp:Panel>
    <asp:Panel runat="server" ID="PanelFilesCopyMove" ScrollBars="Vertical" 
        Visible="False" style="display:none;">
        <asp:Panel runat="server" ID="PanelFilesCopyMoveHeader" s9kinID="Panel">
        <h3>
            <asp:Image runat="server" ID="mImage" Visible="False" ImageUrl="~/Images/Blank.gif" AlternateText="icon"/>
            <asp:Label ID="mHeadText" runat="server">Copy or Move Files</asp:Label>
        </h3>
        </asp:Panel>
        <asp:Panel runat="server" ID="PanelFilesCopyFiles">
            <fieldset>
        <legend>Selected Items</legend>
            <asp:BulletedList runat="server" ID="BulletListFiles"></asp:BulletedList>        
        </fieldset>
        <fieldset runat="server" id="BulletListTargetFilesFieldSet">
            <legend>Select Target Directory</legend>
            <telerik:RadTreeView ID="RadTreeViewFilePaths" CheckBoxes="True" runat="server" OnClientContextMenuItemClicked="mnuClientClick" >                          
            </telerik:RadTreeView>
                                                        
        </fieldset>
        </asp:Panel>        
    </asp:Panel>

    <telerik:RadWindowManager  runat="server" 
        ID="RadWindowCopyFiles" Modal="True" Title="Select paths to Copy file" BackColor="White" >
        <Windows>        
        <users:RadWindowExtended runat="server" ID="modalWindowCopy" 
            width="800px" height="600px" />                     
        </Windows>        
    </telerik:RadWindowManager> 
        <telerik:RadWindowManager  runat="server" 
        ID="RadWindowMoveFiles" Modal="True" Title="Select paths to Move file" BackColor="White" >
        <Windows>        
        <users:RadWindowExtended runat="server" ID="modalWindowMove" 
            width="800px" height="600px" />                     
        </Windows>        
    </telerik:RadWindowManager> 
</div>
<div runat="server" class="Panel" id="PanelDragDrop"> 
     <h3>Drag &amp; Drop Upload</h3>
            <p>Select or drag multiple files to upload. The maximum filesize per file upload is 3MB. (If required, this size limit can be adjusted using values configured in the root web.config file.)<br><br>                
                <a id="addBrowse" value="Select files to upload" onClick="FileInput('fileBrowserIconOne','browse'); return FileInput_Start($('file'));">Browse</a>
                <div id="fileBrowserIconOne" style="display:none;" class="standardfileInput"><iframe id="browseframe" class="fileInputframe"></iframe></div>
                    </p>
    </div>
<telerik:RadToolTipManager runat="server" 
        ID="RadToolTipManagerFiles" Position="MiddleRight" 
        RelativeTo="BrowserWindow" 
        ContentScrollBars-Height="10px" ontoolTipAjaxupdate="RadToolTipManagerFiles_AjaxUpdate" ShowEvent="OnClientClick">
    </telerik:RadToolTipManager>

    <telerik:RadToolTipManager runat="server" 
        ID="RadToolTipManagerIcons" Position="MiddleRight" 
        RelativeTo="BrowserWindow" 
        ContentScrollBars-Height="10px" ShowEvent="OnClientClick">
    </telerik:RadToolTipManager>
<telerik:RadAjaxManagerProxy runat="server" ID="RadAjaxManagerFiles"  ></telerik:RadAjaxManagerProxy>
<telerik:RadAjaxLoadingPanelProxy runat="server" CssClass="TCAdmin_LoadingPanel" 
        UniqueID="ctl00_BodyContent_FileManager1_RadAjaxLoadingPanelFilesID" 
        ID="RadAjaxLoadingPanelFiles"></telerik:RadAjaxLoadingPanelProxy>
<telerik:radscriptblock runat="server" id="RadScriptBlock2">
<script src="/Interface/includes/javascript/fileinput.js" type="text/javascript"></script>
<script type="text/javascript">
    function FileInput_Start(fileElement) {
        if (fileElement.value.length < 1) { alert("You need to select a file to upload."); return false; }
    }

    function mnuClientClick(sender, eventArgs) {
        var treeView = $find("<%= RadTreeViewFilePaths.ClientID %>");
        var menuItem = eventArgs.get_menuItem();

        var nodes = new Array();

        if (menuItem.get_value() == "Expand Children") {
            var node = eventArgs.get_node();
            nodes.push(node);
        }
        else {
            nodes = treeView.get_allNodes();
        }

        for (var i = 0; i < nodes.length; i++) {
            var node = nodes[i];
            node.expand();
        }
    }    
</script>           
</telerik:radscriptblock>
