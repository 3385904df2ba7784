<%@ Page Language="VB" AutoEventWireup="false" CodeFile="Download.aspx.vb" Inherits="ASP.public_filesystem_download_aspx"
    MaintainScrollPositionOnPostBack="true" ViewStateEncryptionMode="Always" %>
