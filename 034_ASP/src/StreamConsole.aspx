<%@ Page Language="VB" AutoEventWireup="false" CodeFile="StreamConsole.aspx.vb" Inherits="ASP.public_filesystem_streamconsole_aspx"
    MaintainScrollPositionOnPostBack="true" ViewStateEncryptionMode="Always" %>
