<%@ Control Language="VB" AutoEventWireup="false" Inherits="Web.Base.CheckBoxFormItem" %>
<%@ Register TagPrefix="TCWebControls" Namespace="TCAdmin.SDK.Web.UI" Assembly="TCAdmin.SDK.Web" %>
<% If DesignMode Then %>
<table  cellspacing="0" cellpadding="0" border="0">
<% End If %>
    <tr>
        <td class="FieldName"><TCWebControls:Label 
            ID="LabelCheckBoxText" 
            Runat="server" 
            EnableViewState="False" 
            Text="Text:" /></td>
        <td class="FieldValue">
            <TCWebControls:TextBox 
            ID="TextBoxCheckBoxText" 
            Runat="server" 
            ToolTip="The text that will be to the right of the checkbox." 
            /></td>
    </tr>
    <tr>
        <td class="FieldName">
            <TCWebControls:Label 
            ID="LabelOnValue" 
            Runat="server" 
            EnableViewState="False" 
            Text="On Value:" /></td>
        <td class="FieldValue">
            <TCWebControls:TextBox 
            ID="TextBoxOnValue" 
            Runat="server" 
            ToolTip="Specify the value used when the checkbox is checked." /></td>
    </tr>
    <tr>
        <td class="FieldName">
            <TCWebControls:Label 
            ID="LabelOffValue" 
            Runat="server" 
            EnableViewState="False" 
            Text="Off Value:" /></td>
        <td class="FieldValue">
            <TCWebControls:TextBox 
            ID="TextBoxOffValue" 
            Runat="server" 
            ToolTip="Specify the value used when the checkbox is not checked." /></td>
    </tr>
<% If DesignMode Then %>
</table>
<% End If %>
