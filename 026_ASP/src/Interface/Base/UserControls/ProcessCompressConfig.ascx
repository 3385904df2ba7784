<%@ Control Language="VB" AutoEventWireup="false" Inherits="Web.Base.ProcessCompressConfig" %>
<tr>
    <td class="FieldName"><tadmin:label runat="server" id="LabelUserControls" Text="File Source:" EnableViewState="false" /></td>
    <td class="FieldValue"><tadmin:dropdownlist runat="server" id="DropDownListSource" AutoPostBack="true">
        <asp:ListItem Value="0" Text="Files created by previous actions"></asp:ListItem>
        <asp:ListItem Value="1" Text="Custom files or folder"></asp:ListItem>
    </tadmin:dropdownlist></td>
</tr>
<tr id="TRSpecificFiles" runat="server" visible="false">
    <td class="FieldName"><tadmin:label runat="server" id="LabelCustomFiles" Text="Files to Compress:" EnableViewState="false" /></td>
    <td class="FieldValue"><tadmin:textbox runat="server" id="TextBoxCustomFiles" ToolTip="Specify the full path to files or a folder to compress. Wildcards are supported.Examples:<br />C:\Files\*.cfg<br />C:\Files" /></td>
</tr>
<tr>
    <td class="FieldName"><tadmin:label runat="server" id="LabelSavePath" Text="Save Path:" EnableViewState="false" /></td>
    <td class="FieldValue">
        <tadmin:textbox runat="server" id="TextBoxSavePath" ToolTip="Specify the path where the compressed file will be saved. Leave blank to use the same path as the original files." />
    </td>
</tr>
<tr>
    <td class="FieldName"><tadmin:label runat="server" id="LabelCompressedFileName" Text="Compressed Filename:" EnableViewState="false" /></td>
    <td class="FieldValue">
        <tadmin:textbox runat="server" id="TextBoxCompressedFileName" ToolTip="Specify the compressed filename that will be created. Leave blank to autogenerate." />&nbsp;.&nbsp;<tadmin:dropdownlist runat="server" id="DropDownListCompressionType" ToolTip="Select the compression method." />
    </td>
</tr>
<tr>
    <td class="FieldName"><tadmin:label runat="server" id="LabelPassword" Text="Password:" EnableViewState="false" /></td>
    <td class="FieldValue"><tadmin:textbox TextMode="Password" runat="server" id="TextBoxPassword" ToolTip="Specify the compressed file's password. Only zip files can be password protected." /></td>
</tr>
<tr>
    <td class="FieldName"></td>
    <td class="FieldValue"><tadmin:checkbox runat="server" id="CheckBoxDeleteOriginalFiles" Text="Delete files after compressing" ToolTip="Specify if you want to delete the files and folders after they have been compressed."></tadmin:checkbox></td>
</tr>
