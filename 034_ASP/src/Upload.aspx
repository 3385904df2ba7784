<%@ Page Language="VB" AutoEventWireup="false" CodeFile="Upload.aspx.vb" Inherits="ASP.public_filesystem_upload_aspx"
    MaintainScrollPositionOnPostBack="true" ViewStateEncryptionMode="Always" %>

<%@ Register Assembly="Brettle.Web.NeatUpload" Namespace="Brettle.Web.NeatUpload"
    TagPrefix="Upload" %>

<!DOCTYPE html PUBLIC "-//W3C//DTD XHTML 1.0 Transitional//EN" "http://www.w3.org/TR/xhtml1/DTD/xhtml1-transitional.dtd">
<html>
<head id="Head1" runat="server">
    <title>Upload</title>
    <style id="infiniteProgressBarStyle" type="text/css" runat="server" visible="false">
        div.progresseparator{width:5px;height:20px;background-color:#F6A72A;float:left;}
        div.progresseparator2{width:3px;height:14px;background-color:#FFE151;margin:3px 0px 0px 1px;}
    </style>
</head>
<body class="DialogMainBody">
    <form id="uploadForm" runat="server">
    <table cellspacing="0" cellpadding="0" border="0" width="100%" class="Table">
        <tr>
            <td class="SolneZa_VerticalSpacer" colspan="3">
            </td>
        </tr>
        <tr id="Tr1" runat="server" visible="false">
            <td class="Centered" colspan="3">
                <asp:Label ID="LabelUploadTo" runat="server" CssClass="Label" Text="Upload To:" />
                <asp:Label ID="LabelUploadPath" runat="server" CssClass="Label" Text="" />
            </td>
        </tr>
        <tr>
            <td class="SolneZa_VerticalSpacer" colspan="3">
            </td>
        </tr>
        <tr>
            <td class="FieldName">
                <asp:Label ID="LabelFile1" runat="server" Text="File 1:" CssClass="Label" />
            </td>
            <td class="FieldValue">
                <Upload:InputFile ID="inputFile1" runat="server" CssClass="SolneZa_Upload"/>
            </td>
            <td class="FieldValue">
                <asp:Label ID="LabelUploadResult1" runat="server" CssClass="Label" />
            </td>
        </tr>
        <tr>
            <td class="FieldName">
                <asp:Label ID="LabelFile2" runat="server" Text="File 2:" CssClass="Label" />
            </td>
            <td class="FieldValue">
                <Upload:InputFile ID="inputFile2" runat="server" CssClass="SolneZa_Upload"/>
            </td>
            <td class="FieldValue">
                <asp:Label ID="LabelUploadResult2" runat="server" CssClass="Label" />
            </td>
        </tr>
        <tr>
            <td class="FieldName">
                <asp:Label ID="LabelFile3" runat="server" Text="File 3:" CssClass="Label" />
            </td>
            <td class="FieldValue">
                <Upload:InputFile ID="inputFile3" runat="server" CssClass="SolneZa_Upload"/>
            </td>
            <td class="FieldValue">
                <asp:Label ID="LabelUploadResult3" runat="server" CssClass="Label" />
            </td>
        </tr>
        <tr>
            <td class="SolneZa_VerticalSpacer" colspan="3">
                <asp:Label ID="LabelErrorMessage" runat="server" CssClass="LabelOff" />
            </td>
        </tr>
        <tr>
            <td class="Centered" colspan="3">
                <asp:Button ID="ButtonUpload" runat="server" Text="Upload" CssClass="Button NormalButton" OnClientClick="ipb=document.getElementById('infiniteProgressBar'); if(ipb){ipb.style.visibility='visible';};document.getElementById('uploadForm').style.cursor='progress';document.getElementById('ButtonUpload').value='. . .';document.getElementById('ButtonUpload').style.cursor='progress';" />
            </td>
        </tr>
        <tr>
            <td class="SolneZa_VerticalSpacer" colspan="3">
            </td>
        </tr>
    </table>
    <Upload:ProgressBar id="progressBar" runat="server" Inline="true" Triggers="ButtonUpload" Url="~/NeatUpload/Progress.aspx"/>
    <div id="infiniteProgressBar" runat="server" visible="false" style="visibility:hidden;">
        <div class="progresseparator progresseparator2">
            <div class="progresseparator progresseparator2">
                <div class="progresseparator progresseparator2">
                    <div class="progresseparator progresseparator2">
                        <div class="progresseparator progresseparator2">
                            <div class="progresseparator progresseparator2">
                                <div class="progresseparator progresseparator2">
                                    <div class="progresseparator progresseparator2">
                                        <div class="progresseparator progresseparator2">
                                            <div class="progresseparator progresseparator2">
                                                <div class="progresseparator progresseparator2">
                                                    <div class="progresseparator progresseparator2">
                                                        <div class="progresseparator progresseparator2">
                                                            <div class="progresseparator progresseparator2">
                                                                <div class="progresseparator progresseparator2">
                                                                    <div class="progresseparator progresseparator2">
                                                                        <div class="progresseparator progresseparator2">
                                                                            <div class="progresseparator progresseparator2">
                                                                                <div class="progresseparator progresseparator2">
                                                                                    <div class="progresseparator progresseparator2">
                                                                                        <div class="progresseparator progresseparator2">
                                                                                            <div class="progresseparator progresseparator2">
                                                                                            </div>
                                                                                        </div>
                                                                                    </div>
                                                                                </div>
                                                                            </div>
                                                                        </div>
                                                                    </div>
                                                                </div>
                                                            </div>
                                                        </div>
                                                    </div>
                                                </div>
                                            </div>
                                        </div>
                                    </div>
                                </div>
                            </div>
                        </div>
                    </div>
                </div>
            </div>
        </div>
    </div>
    </form>
</body>
</html>
