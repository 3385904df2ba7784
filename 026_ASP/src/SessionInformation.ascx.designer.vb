Option Strict On
Option Explicit On

Namespace ASP
<System.Runtime.CompilerServices.CompilerGlobalScope()>
Public Class interface_base_usercontrols_sessioninformation_ascx
    Inherits Global.Web.Base.SessionInformation

    Private Shared __initialized As Boolean
    Private Shared __stringResource As Object

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Sub New()
        Me.AppRelativeVirtualPath = "~/Interface/Base/UserControls/SessionInformation.ascx"
        If Not __initialized Then
            __stringResource = Me.ReadStringResource()
            __initialized = True
        End If
    End Sub

    '''<summary>
    '''Profile property.
    '''</summary>
    Protected Shadows ReadOnly Property Profile() As Global.System.Web.Profile.DefaultProfile
        Get
            Return CType(Me.Context.Profile, Global.System.Web.Profile.DefaultProfile)
        End Get
    End Property

    Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
        Get
            Return False
        End Get
    End Property

    '''<summary>
    '''ApplicationInstance property.
    '''</summary>
    Protected Shadows ReadOnly Property ApplicationInstance() As global_asax
        Get
            Return CType(Me.Context.ApplicationInstance, global_asax)
        End Get
    End Property

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelLoggedInAs() As Global.TCAdmin.SDK.Web.UI.Label
        Dim label As New Global.TCAdmin.SDK.Web.UI.Label()
        LabelLoggedInAs = label
        label.SkinID = "Label"
        label.ApplyStyleSheetSkin(Me.Page)
        label.ID = "LabelLoggedInAs"
        label.Text = "Logged As:"
        label.EnableViewState = False
        Return label
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelUserid() As Global.TCAdmin.SDK.Web.UI.Label
        Dim label As New Global.TCAdmin.SDK.Web.UI.Label()
        LabelUserid = label
        label.SkinID = "Label"
        label.ApplyStyleSheetSkin(Me.Page)
        label.ID = "LabelUserid"
        Return label
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelLoggedInFrom() As Global.TCAdmin.SDK.Web.UI.Label
        Dim label As New Global.TCAdmin.SDK.Web.UI.Label()
        LabelLoggedInFrom = label
        label.SkinID = "Label"
        label.ApplyStyleSheetSkin(Me.Page)
        label.EnableViewState = False
        label.ID = "LabelLoggedInFrom"
        label.Text = "Logged From:"
        Return label
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelLoggedInFromIP() As Global.TCAdmin.SDK.Web.UI.Label
        Dim label As New Global.TCAdmin.SDK.Web.UI.Label()
        LabelLoggedInFromIP = label
        label.SkinID = "Label"
        label.ApplyStyleSheetSkin(Me.Page)
        label.ID = "LabelLoggedInFromIP"
        Return label
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelLastLogin() As Global.TCAdmin.SDK.Web.UI.Label
        Dim label As New Global.TCAdmin.SDK.Web.UI.Label()
        LabelLastLogin = label
        label.SkinID = "Label"
        label.ApplyStyleSheetSkin(Me.Page)
        label.EnableViewState = False
        label.ID = "LabelLastLogin"
        label.Text = "Last Login:"
        Return label
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelLastLoginDate() As Global.TCAdmin.SDK.Web.UI.Label
        Dim label As New Global.TCAdmin.SDK.Web.UI.Label()
        LabelLastLoginDate = label
        label.SkinID = "Label"
        label.ApplyStyleSheetSkin(Me.Page)
        label.ID = "LabelLastLoginDate"
        Return label
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlHyperLinkMyDetails() As Global.TCAdmin.SDK.Web.UI.HyperLink
        Dim hyperLink As New Global.TCAdmin.SDK.Web.UI.HyperLink()
        HyperLinkMyDetails = hyperLink
        hyperLink.SkinID = "HyperLinkCommand"
        hyperLink.ApplyStyleSheetSkin(Me.Page)
        hyperLink.EnableViewState = False
        hyperLink.ID = "HyperLinkMyDetails"
        hyperLink.NavigateUrl = "~/Interface/Base/EditMyDetails.aspx"
        hyperLink.Text = "[ My Profile ]"
        Return hyperLink
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPlaceHolderEditOwnDetailsLink() As Global.TCAdmin.SDK.Web.UI.PlaceHolder
        Dim placeHolder As New Global.TCAdmin.SDK.Web.UI.PlaceHolder()
        PlaceHolderEditOwnDetailsLink = placeHolder
        placeHolder.ID = "PlaceHolderEditOwnDetailsLink"
        placeHolder.Visible = False
        Dim parser As Global.System.Web.UI.IParserAccessor = placeHolder
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("&nbsp;"))
        Dim hyperLink As Global.TCAdmin.SDK.Web.UI.HyperLink = Me.__BuildControlHyperLinkMyDetails()
        parser.AddParsedSubObject(hyperLink)
        Return placeHolder
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLinkButtonChangePassword() As Global.TCAdmin.SDK.Web.UI.LinkButton
        Dim linkButton As New Global.TCAdmin.SDK.Web.UI.LinkButton()
        LinkButtonChangePassword = linkButton
        linkButton.SkinID = "LinkButton"
        linkButton.ApplyStyleSheetSkin(Me.Page)
        linkButton.EnableViewState = False
        linkButton.ID = "LinkButtonChangePassword"
        linkButton.CommandName = "ChangePassword"
        Dim parser As Global.System.Web.UI.IParserAccessor = linkButton
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("[ Change Password ]"))
        RemoveHandler linkButton.Click, AddressOf Me.ProcessPasswordLinkCommand
        AddHandler linkButton.Click, AddressOf Me.ProcessPasswordLinkCommand
        Return linkButton
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPlaceHolderChangePasswordLink() As Global.TCAdmin.SDK.Web.UI.PlaceHolder
        Dim placeHolder As New Global.TCAdmin.SDK.Web.UI.PlaceHolder()
        PlaceHolderChangePasswordLink = placeHolder
        placeHolder.ID = "PlaceHolderChangePasswordLink"
        placeHolder.Visible = False
        Dim parser As Global.System.Web.UI.IParserAccessor = placeHolder
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("&nbsp;"))
        Dim linkButton As Global.TCAdmin.SDK.Web.UI.LinkButton = Me.__BuildControlLinkButtonChangePassword()
        parser.AddParsedSubObject(linkButton)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("&nbsp;"))
        Return placeHolder
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPlaceHolderSessionInfo() As Global.TCAdmin.SDK.Web.UI.PlaceHolder
        Dim placeHolder As New Global.TCAdmin.SDK.Web.UI.PlaceHolder()
        PlaceHolderSessionInfo = placeHolder
        placeHolder.ID = "PlaceHolderSessionInfo"
        Dim parser As Global.System.Web.UI.IParserAccessor = placeHolder
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "            <div>" & vbCrLf & "                <div class=""RowSpacer""></div>" & vbCrLf & "                <div class=""Row"">" & vbCrLf & "                    "))
        Dim labelLoggedInAsControl As Global.TCAdmin.SDK.Web.UI.Label = Me.__BuildControlLabelLoggedInAs()
        parser.AddParsedSubObject(labelLoggedInAsControl)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                    <span class=""Value"">"))
        Dim labelUseridControl As Global.TCAdmin.SDK.Web.UI.Label = Me.__BuildControlLabelUserid()
        parser.AddParsedSubObject(labelUseridControl)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("</span>" & vbCrLf & "                </div>" & vbCrLf & "                <div class=""Row"">" & vbCrLf & "                    "))
        Dim labelLoggedInFromControl As Global.TCAdmin.SDK.Web.UI.Label = Me.__BuildControlLabelLoggedInFrom()
        parser.AddParsedSubObject(labelLoggedInFromControl)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                    <span class=""Value"">"))
        Dim labelLoggedInFromIPControl As Global.TCAdmin.SDK.Web.UI.Label = Me.__BuildControlLabelLoggedInFromIP()
        parser.AddParsedSubObject(labelLoggedInFromIPControl)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("</span>" & vbCrLf & "                </div>" & vbCrLf & "                <div class=""Row"">" & vbCrLf & "                    "))
        Dim labelLastLoginControl As Global.TCAdmin.SDK.Web.UI.Label = Me.__BuildControlLabelLastLogin()
        parser.AddParsedSubObject(labelLastLoginControl)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                    <span class=""Value"">"))
        Dim labelLastLoginDateControl As Global.TCAdmin.SDK.Web.UI.Label = Me.__BuildControlLabelLastLoginDate()
        parser.AddParsedSubObject(labelLastLoginDateControl)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("</span>" & vbCrLf & "                </div>" & vbCrLf & vbCrLf & "                <div class=""RowCentered"">" & vbCrLf & "                    "))
        Dim editOwnDetailsLink As Global.TCAdmin.SDK.Web.UI.PlaceHolder = Me.__BuildControlPlaceHolderEditOwnDetailsLink()
        parser.AddParsedSubObject(editOwnDetailsLink)
        Dim changePasswordLink As Global.TCAdmin.SDK.Web.UI.PlaceHolder = Me.__BuildControlPlaceHolderChangePasswordLink()
        parser.AddParsedSubObject(changePasswordLink)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                </div>" & vbCrLf & "                <div class=""RowSpacer""></div>" & vbCrLf & "            </div>" & vbCrLf & "        "))
        Return placeHolder
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelCurrentPassword() As Global.TCAdmin.SDK.Web.UI.Label
        Dim label As New Global.TCAdmin.SDK.Web.UI.Label()
        LabelCurrentPassword = label
        label.SkinID = "Label"
        label.ApplyStyleSheetSkin(Me.Page)
        label.EnableViewState = False
        label.ID = "LabelCurrentPassword"
        label.Text = "Current:"
        Return label
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTextBoxCurrentPassword() As Global.TCAdmin.SDK.Web.UI.TextBox
        Dim textBox As New Global.TCAdmin.SDK.Web.UI.TextBox()
        TextBoxCurrentPassword = textBox
        textBox.SkinID = "TextBox"
        textBox.ApplyStyleSheetSkin(Me.Page)
        textBox.ID = "TextBoxCurrentPassword"
        textBox.TextMode = Global.System.Web.UI.WebControls.TextBoxMode.Password
        Return textBox
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelNewPassword() As Global.TCAdmin.SDK.Web.UI.Label
        Dim label As New Global.TCAdmin.SDK.Web.UI.Label()
        LabelNewPassword = label
        label.SkinID = "Label"
        label.ApplyStyleSheetSkin(Me.Page)
        label.EnableViewState = False
        label.ID = "LabelNewPassword"
        label.Text = "New:"
        Return label
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTextBoxNewPassword() As Global.TCAdmin.SDK.Web.UI.TextBox
        Dim textBox As New Global.TCAdmin.SDK.Web.UI.TextBox()
        TextBoxNewPassword = textBox
        textBox.SkinID = "TextBox"
        textBox.ApplyStyleSheetSkin(Me.Page)
        textBox.ID = "TextBoxNewPassword"
        textBox.TextMode = Global.System.Web.UI.WebControls.TextBoxMode.Password
        Return textBox
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelVerifyNewPassword() As Global.TCAdmin.SDK.Web.UI.Label
        Dim label As New Global.TCAdmin.SDK.Web.UI.Label()
        LabelVerifyNewPassword = label
        label.SkinID = "Label"
        label.ApplyStyleSheetSkin(Me.Page)
        label.EnableViewState = False
        label.ID = "LabelVerifyNewPassword"
        label.Text = "Verify:"
        Return label
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTextBoxVerifyNewPassword() As Global.TCAdmin.SDK.Web.UI.TextBox
        Dim textBox As New Global.TCAdmin.SDK.Web.UI.TextBox()
        TextBoxVerifyNewPassword = textBox
        textBox.SkinID = "TextBox"
        textBox.ApplyStyleSheetSkin(Me.Page)
        textBox.ID = "TextBoxVerifyNewPassword"
        textBox.TextMode = Global.System.Web.UI.WebControls.TextBoxMode.Password
        Return textBox
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLinkButtonCancelChangePassword() As Global.TCAdmin.SDK.Web.UI.LinkButton
        Dim linkButton As New Global.TCAdmin.SDK.Web.UI.LinkButton()
        LinkButtonCancelChangePassword = linkButton
        linkButton.SkinID = "LinkButton"
        linkButton.ApplyStyleSheetSkin(Me.Page)
        linkButton.EnableViewState = False
        linkButton.ID = "LinkButtonCancelChangePassword"
        linkButton.CommandName = "CancelChangePassword"
        Dim parser As Global.System.Web.UI.IParserAccessor = linkButton
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("[ Cancel ]"))
        RemoveHandler linkButton.Click, AddressOf Me.ProcessPasswordLinkCommand
        AddHandler linkButton.Click, AddressOf Me.ProcessPasswordLinkCommand
        Return linkButton
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLinkButtonApplyPasswordChange() As Global.TCAdmin.SDK.Web.UI.LinkButton
        Dim linkButton As New Global.TCAdmin.SDK.Web.UI.LinkButton()
        LinkButtonApplyPasswordChange = linkButton
        linkButton.SkinID = "LinkButton"
        linkButton.ApplyStyleSheetSkin(Me.Page)
        linkButton.EnableViewState = False
        linkButton.ID = "LinkButtonApplyPasswordChange"
        linkButton.CommandName = "ApplyPasswordChange"
        Dim parser As Global.System.Web.UI.IParserAccessor = linkButton
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("[ Apply ]"))
        RemoveHandler linkButton.Click, AddressOf Me.ProcessPasswordLinkCommand
        AddHandler linkButton.Click, AddressOf Me.ProcessPasswordLinkCommand
        Return linkButton
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPlaceHolderChangePassword() As Global.TCAdmin.SDK.Web.UI.PlaceHolder
        Dim placeHolder As New Global.TCAdmin.SDK.Web.UI.PlaceHolder()
        PlaceHolderChangePassword = placeHolder
        placeHolder.ID = "PlaceHolderChangePassword"
        placeHolder.Visible = False
        Dim parser As Global.System.Web.UI.IParserAccessor = placeHolder
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "            <div>" & vbCrLf & "                <div class=""RowSpacer""></div>" & vbCrLf & "                <div class=""Row"">" & vbCrLf & "                    "))
        Dim labelCurrent As Global.TCAdmin.SDK.Web.UI.Label = Me.__BuildControlLabelCurrentPassword()
        parser.AddParsedSubObject(labelCurrent)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                    <span>"))
        Dim textBoxCurrent As Global.TCAdmin.SDK.Web.UI.TextBox = Me.__BuildControlTextBoxCurrentPassword()
        parser.AddParsedSubObject(textBoxCurrent)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("</span>" & vbCrLf & "                </div>" & vbCrLf & "                <div class=""Row"">" & vbCrLf & "                    "))
        Dim labelNew As Global.TCAdmin.SDK.Web.UI.Label = Me.__BuildControlLabelNewPassword()
        parser.AddParsedSubObject(labelNew)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                    <span>"))
        Dim textBoxNew As Global.TCAdmin.SDK.Web.UI.TextBox = Me.__BuildControlTextBoxNewPassword()
        parser.AddParsedSubObject(textBoxNew)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("</span>" & vbCrLf & "                </div>" & vbCrLf & "                <div class=""Row"">" & vbCrLf & "                    "))
        Dim labelVerify As Global.TCAdmin.SDK.Web.UI.Label = Me.__BuildControlLabelVerifyNewPassword()
        parser.AddParsedSubObject(labelVerify)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                    <span>"))
        Dim textBoxVerify As Global.TCAdmin.SDK.Web.UI.TextBox = Me.__BuildControlTextBoxVerifyNewPassword()
        parser.AddParsedSubObject(textBoxVerify)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("</span>" & vbCrLf & "                </div>" & vbCrLf & "                <div class=""RowSpacer""></div>" & vbCrLf & "                <div class=""RowCentered"">" & vbCrLf & "                    &nbsp;"))
        Dim cancelButton As Global.TCAdmin.SDK.Web.UI.LinkButton = Me.__BuildControlLinkButtonCancelChangePassword()
        parser.AddParsedSubObject(cancelButton)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                    &nbsp;"))
        Dim applyButton As Global.TCAdmin.SDK.Web.UI.LinkButton = Me.__BuildControlLinkButtonApplyPasswordChange()
        parser.AddParsedSubObject(applyButton)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("&nbsp;" & vbCrLf & "                </div>" & vbCrLf & "                <div class=""RowSpacer""></div>" & vbCrLf & "            </div>" & vbCrLf & "        "))
        Return placeHolder
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlMessage1() As Global.TCAdmin.SDK.Web.UI.Message
        Dim message As New Global.TCAdmin.SDK.Web.UI.Message()
        Message1 = message
        message.ApplyStyleSheetSkin(Me.Page)
        message.ID = "Message1"
        Return message
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLinkButtonPasswordChangedOK() As Global.TCAdmin.SDK.Web.UI.LinkButton
        Dim linkButton As New Global.TCAdmin.SDK.Web.UI.LinkButton()
        LinkButtonPasswordChangedOK = linkButton
        linkButton.SkinID = "LinkButton"
        linkButton.ApplyStyleSheetSkin(Me.Page)
        linkButton.EnableViewState = False
        linkButton.ID = "LinkButtonPasswordChangedOK"
        linkButton.CommandName = "ChangePassword"
        Dim parser As Global.System.Web.UI.IParserAccessor = linkButton
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("[ OK ]"))
        RemoveHandler linkButton.Click, AddressOf Me.ProcessPasswordLinkCommand
        AddHandler linkButton.Click, AddressOf Me.ProcessPasswordLinkCommand
        Return linkButton
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLinkButtonPasswordErrorOK() As Global.TCAdmin.SDK.Web.UI.LinkButton
        Dim linkButton As New Global.TCAdmin.SDK.Web.UI.LinkButton()
        LinkButtonPasswordErrorOK = linkButton
        linkButton.SkinID = "LinkButton"
        linkButton.ApplyStyleSheetSkin(Me.Page)
        linkButton.ID = "LinkButtonPasswordErrorOK"
        linkButton.CommandName = "CancelChangePassword"
        Dim parser As Global.System.Web.UI.IParserAccessor = linkButton
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("[ OK ]"))
        RemoveHandler linkButton.Click, AddressOf Me.ProcessPasswordLinkCommand
        AddHandler linkButton.Click, AddressOf Me.ProcessPasswordLinkCommand
        Return linkButton
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPlaceHolderMessage() As Global.TCAdmin.SDK.Web.UI.PlaceHolder
        Dim placeHolder As New Global.TCAdmin.SDK.Web.UI.PlaceHolder()
        PlaceHolderMessage = placeHolder
        placeHolder.ID = "PlaceHolderMessage"
        placeHolder.Visible = False
        Dim parser As Global.System.Web.UI.IParserAccessor = placeHolder
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "            <div>" & vbCrLf & "                <div class=""RowSpacer""></div>" & vbCrLf & "                <div class=""RowCentered"">" & vbCrLf & "                    "))
        Dim message As Global.TCAdmin.SDK.Web.UI.Message = Me.__BuildControlMessage1()
        parser.AddParsedSubObject(message)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                </div>" & vbCrLf & "                <div class=""RowCentered"">" & vbCrLf & "                    &nbsp;"))
        Dim changedOkButton As Global.TCAdmin.SDK.Web.UI.LinkButton = Me.__BuildControlLinkButtonPasswordChangedOK()
        parser.AddParsedSubObject(changedOkButton)
        Dim errorOkButton As Global.TCAdmin.SDK.Web.UI.LinkButton = Me.__BuildControlLinkButtonPasswordErrorOK()
        parser.AddParsedSubObject(errorOkButton)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("&nbsp;" & vbCrLf & "                </div>" & vbCrLf & "                <div class=""RowSpacer""></div>" & vbCrLf & "            </div>" & vbCrLf & "        "))
        Return placeHolder
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlXmlHttpPanel1() As Global.TCAdmin.SDK.Web.UI.XmlHttpPanel
        Dim panel As New Global.TCAdmin.SDK.Web.UI.XmlHttpPanel()
        XmlHttpPanel1 = panel
        panel.ApplyStyleSheetSkin(Me.Page)
        panel.ID = "XmlHttpPanel1"
        panel.EnableClientScriptEvaluation = True
        panel.OnClientResponseEnded = "TCAdmin.LayoutManager.hidePageLoadingCover"
        Dim parser As Global.System.Web.UI.IParserAccessor = panel
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        "))
        Dim sessionInfo As Global.TCAdmin.SDK.Web.UI.PlaceHolder = Me.__BuildControlPlaceHolderSessionInfo()
        parser.AddParsedSubObject(sessionInfo)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        "))
        Dim changePassword As Global.TCAdmin.SDK.Web.UI.PlaceHolder = Me.__BuildControlPlaceHolderChangePassword()
        parser.AddParsedSubObject(changePassword)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        "))
        Dim messagePlaceHolder As Global.TCAdmin.SDK.Web.UI.PlaceHolder = Me.__BuildControlPlaceHolderMessage()
        parser.AddParsedSubObject(messagePlaceHolder)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "    "))
        Return panel
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadAjaxPanelSessionInfo() As Global.Telerik.Web.UI.RadAjaxPanel
        Dim ajaxPanel As New Global.Telerik.Web.UI.RadAjaxPanel()
        RadAjaxPanelSessionInfo = ajaxPanel
        ajaxPanel.ApplyStyleSheetSkin(Me.Page)
        ajaxPanel.ID = "RadAjaxPanelSessionInfo"
        ajaxPanel.EnableAJAX = True
        ajaxPanel.CssClass = "SessionInfo"
        Dim parser As Global.System.Web.UI.IParserAccessor = ajaxPanel
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "    "))
        Dim xmlPanel As Global.TCAdmin.SDK.Web.UI.XmlHttpPanel = Me.__BuildControlXmlHttpPanel1()
        parser.AddParsedSubObject(xmlPanel)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf))
        Return ajaxPanel
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControlTree(ByVal ctrl As interface_base_usercontrols_sessioninformation_ascx)
        Dim ajaxPanel As Global.Telerik.Web.UI.RadAjaxPanel = Me.__BuildControlRadAjaxPanelSessionInfo()
        Dim parser As Global.System.Web.UI.IParserAccessor = ctrl
        parser.AddParsedSubObject(ajaxPanel)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(2320, 1799, True))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize()
        Me.SetStringResourcePointer(__stringResource, 0)
        Me.__BuildControlTree(Me)
    End Sub
End Class
End Namespace
