Namespace ASP
Partial Public Class interface_gamehosting_usercontrols_creategamevoiceserver_ascx
    Inherits Global.Web.GameHosting.CreateGameVoiceServer1

    '''<summary>
    '''__BuildControl__control69 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control69(ByVal __ctrl As Global.Telerik.Web.UI.RadTabCollection)
        Dim tab As Telerik.Web.UI.RadTab


        '<Telerik:RadTab Text="Service Owner" 
        'Selected="True" runat="server" ID="TabServiceOwner" PageViewID="PageViewServiceOwner"></Telerik:RadTab>
        tab = Me.__BuildControlTabServiceOwner

        __ctrl.Add(tab)

        '<Telerik:RadTab Text="Create Gaming Server" 
        'runat="server" ID="TabCreateGameServer" PageViewID="PageViewGameServer"></Telerik:RadTab>
        tab = Me.__BuildControlTabCreateGameServer

        __ctrl.Add(tab)

        '<Telerik:RadTab Text="Create Voice Server" runat="server" 
        'ID="TabCreateVoiceServer" PageViewID="PageViewVoiceServer"></Telerik:RadTab>
        tab = Me.__BuildControlTabCreateVoiceServer

        __ctrl.Add(tab)

        '<Telerik:RadTab Text="Advanced" runat="server" ID="TabAdvanced" PageViewID="PageViewAdvanced"></Telerik:RadTab>
        tab = Me.__BuildControlTabAdvanced

        __ctrl.Add(tab)
    End Sub

    '''<summary>
    '''RadTabStripCreateGameServer builder method.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlRadTabStripCreateGameServer() As Global.Telerik.Web.UI.RadTabStrip
        Dim ctrl As Global.Telerik.Web.UI.RadTabStrip

        ctrl = New Global.Telerik.Web.UI.RadTabStrip

        Me.RadTabStripCreateGameServer = ctrl

        '<Telerik:RadTabStrip 
        'MultiPageID="RadMultiPageCreateGameServer" runat="server" ID="RadTabStripCreateGameServer" SkinID="RadTabStrip" SelectedIndex="0"></Telerik:RadTabStrip>
        ctrl.SkinID = "RadTabStrip"

        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "RadTabStripCreateGameServer"
        ctrl.MultiPageID = "RadMultiPageCreateGameServer"
        ctrl.SelectedIndex = 0
        Me.__BuildControl__control69(ctrl.Tabs)

        __BuildControlRadTabStripCreateGameServer = ctrl
    End Function

    '''<summary>
    '''TabToolBar1 builder method.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlTabToolBar1() As interface_base_usercontrols_tabtoolbar_ascx
        Dim ctrl As interface_base_usercontrols_tabtoolbar_ascx

        ctrl = New interface_base_usercontrols_tabtoolbar_ascx

        Me.TabToolBar1 = ctrl

        '<TCA_BASE:TabToolBar ID="TabToolBar1" runat="server" />
        ctrl.InitializeAsUserControl(Me.Page)
        ctrl.ID = "TabToolBar1"

        __BuildControlTabToolBar1 = ctrl
    End Function

    '''<summary>
    '''__BuildControl__control71 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control71() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim parser As Global.System.Web.UI.IParserAccessor

        '<td class="FieldName">
        '                    </td>
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldName")
        parser = CType(ctrl, Global.System.Web.UI.IParserAccessor)

        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    "))

        Return ctrl
    End Function

    '''<summary>
    '''RadioButtonExistingUser builder method.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlRadioButtonExistingUser() As Global.TCAdmin.SDK.Web.UI.RadioButton
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.RadioButton

        ctrl = New Global.TCAdmin.SDK.Web.UI.RadioButton

        Me.RadioButtonExistingUser = ctrl

        '<TCAdmin:RadioButton runat="server" ID="RadioButtonExistingUser" SkinID="RadioButton" 
        'GroupName="Owner" Checked="True" AutoPostBack="True" Text="Existing user"></TCAdmin:RadioButton>
        ctrl.SkinID = "RadioButton"

        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "RadioButtonExistingUser"
        ctrl.GroupName = "Owner"
        ctrl.Checked = True
        ctrl.Text = "Existing user"
        ctrl.AutoPostBack = True

        __BuildControlRadioButtonExistingUser = ctrl
    End Function

    '''<summary>
    '''RadioButtonNewUser builder method.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlRadioButtonNewUser() As Global.TCAdmin.SDK.Web.UI.RadioButton
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.RadioButton

        ctrl = New Global.TCAdmin.SDK.Web.UI.RadioButton

        Me.RadioButtonNewUser = ctrl

        '<TCAdmin:RadioButton runat="server" ID="RadioButtonNewUser" SkinID="RadioButton" 
        'GroupName="Owner" Text="New user" AutoPostBack="True"></TCAdmin:RadioButton>
        ctrl.SkinID = "RadioButton"

        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "RadioButtonNewUser"
        ctrl.GroupName = "Owner"
        ctrl.Text = "New user"
        ctrl.AutoPostBack = True

        __BuildControlRadioButtonNewUser = ctrl
    End Function

    '''<summary>
    '''__BuildControl__control72 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control72() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim parser As Global.System.Web.UI.IParserAccessor

        '<td class="FieldValue">
        '                        <TCAdmin:RadioButton runat="server" ID="RadioButtonExistingUser" SkinID="RadioButton"
        '                            GroupName="Owner" Checked="True" Text="Existing user" AutoPostBack="True">
        '                        </TCAdmin:RadioButton>
        '                        <TCAdmin:RadioButton runat="server" ID="RadioButtonNewUser" SkinID="RadioButton" GroupName="Owner"
        '                            Text="New user" AutoPostBack="True">
        '                        </TCAdmin:RadioButton>
        '                    </td>
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldValue")
        parser = CType(ctrl, Global.System.Web.UI.IParserAccessor)

        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        "))
        Dim radioButtonExistingUser1 As Global.TCAdmin.SDK.Web.UI.RadioButton = Me.__BuildControlRadioButtonExistingUser
        parser.AddParsedSubObject(radioButtonExistingUser1)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        "))
        Dim radioButtonNewUser1 As Global.TCAdmin.SDK.Web.UI.RadioButton = Me.__BuildControlRadioButtonNewUser
        parser.AddParsedSubObject(radioButtonNewUser1)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    "))

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control70 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control70(ByVal __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCellCollection)
        Dim cell As System.Web.UI.HtmlControls.HtmlTableCell

        '<td class="FieldName">
        '                    </td>
        cell = Me.__BuildControl__control71
        __ctrl.Add(cell)

        '<td class="FieldValue">
        '                        <TCAdmin:RadioButton runat="server" ID="RadioButtonExistingUser" SkinID="RadioButton"
        '                            GroupName="Owner" Checked="True" Text="Existing user" AutoPostBack="True">
        '                        </TCAdmin:RadioButton>
        '                        <TCAdmin:RadioButton runat="server" ID="RadioButtonNewUser" SkinID="RadioButton" GroupName="Owner"
        '                            Text="New user" AutoPostBack="True">
        '                        </TCAdmin:RadioButton>
        '                    </td>
        cell = Me.__BuildControl__control72
        __ctrl.Add(cell)
    End Sub

    '''<summary>
    '''TRUserOptions builder method.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlTRUserOptions() As Global.System.Web.UI.HtmlControls.HtmlTableRow
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlTableRow

        ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableRow

        Me.TRUserOptions = ctrl

        '<tr id="TRUserOptions" runat="server">
        '                    <td class="FieldName">
        '                    </td>
        '                    <td class="FieldValue">
        '                        <TCAdmin:RadioButton runat="server" ID="RadioButtonExistingUser" SkinID="RadioButton"
        '                            GroupName="Owner" Checked="True" Text="Existing user" AutoPostBack="True">
        '                        </TCAdmin:RadioButton>
        '                        <TCAdmin:RadioButton runat="server" ID="RadioButtonNewUser" SkinID="RadioButton" GroupName="Owner"
        '                            Text="New user" AutoPostBack="True">
        '                        </TCAdmin:RadioButton>
        '                    </td>
        '                </tr>
        ctrl.ID = "TRUserOptions"
        Me.__BuildControl__control70(ctrl.Cells)

        __BuildControlTRUserOptions = ctrl
    End Function

    '''<summary>
    '''LabelServiceOwner builder method.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLabelServiceOwner() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.Label

        ctrl = New Global.TCAdmin.SDK.Web.UI.Label

        Me.LabelServiceOwner = ctrl

        '<TCAdmin:Label SkinID="Label" EnableViewState="False" ID="LabelServiceOwner" runat="server"
        '                            Text="Owner:"></TCAdmin:Label>
        ctrl.SkinID = "Label"

        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelServiceOwner"
        ctrl.EnableViewState = False
        ctrl.Text = "Owner:"

        __BuildControlLabelServiceOwner = ctrl
    End Function

    '''<summary>
    '''__BuildControl__control74 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control74() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim parser As Global.System.Web.UI.IParserAccessor

        '<td class="FieldName">
        '                        <TCAdmin:Label SkinID="Label" EnableViewState="False" ID="LabelServiceOwner" runat="server"
        '                            Text="Owner:"></TCAdmin:Label>
        '                    </td>
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldName")
        parser = CType(ctrl, Global.System.Web.UI.IParserAccessor)

        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        "))
        Dim label1 As Global.TCAdmin.SDK.Web.UI.Label = Me.__BuildControlLabelServiceOwner
        parser.AddParsedSubObject(label1)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    "))

        Return ctrl
    End Function

    '''<summary>
    '''UsersOwner builder method.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlUsersOwner() As interface_base_usercontrols_objectselection_users_ascx
        Dim ctrl As interface_base_usercontrols_objectselection_users_ascx

        ctrl = New interface_base_usercontrols_objectselection_users_ascx

        Me.UsersOwner = ctrl

        '<TCA_BASE:Users2 ShowCurrentUser="True" SkipSecurityOnBind="true" ID="UsersOwner"
        '                            runat="server" />
        ctrl.InitializeAsUserControl(Me.Page)
        ctrl.ID = "UsersOwner"
        ctrl.ShowCurrentUser = True
        ctrl.SkipSecurityOnBind = True

        __BuildControlUsersOwner = ctrl
    End Function

    '''<summary>
    '''__BuildControl__control75 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control75() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim parser As Global.System.Web.UI.IParserAccessor

        '<td class="FieldValue">
        '                        <TCA_BASE:Users2 ShowCurrentUser="True" SkipSecurityOnBind="true" ID="UsersOwner"
        '                            runat="server" />
        '                    </td>
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldValue")
        parser = CType(ctrl, Global.System.Web.UI.IParserAccessor)

        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        "))
        Dim users1 As interface_base_usercontrols_objectselection_users_ascx = Me.__BuildControlUsersOwner
        parser.AddParsedSubObject(users1)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    "))

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control73 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control73(ByVal __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCellCollection)
        Dim cell As System.Web.UI.HtmlControls.HtmlTableCell

        '<td class="FieldName">
        '                        <TCAdmin:Label SkinID="Label" EnableViewState="False" ID="LabelServiceOwner" runat="server"
        '                            Text="Owner:"></TCAdmin:Label>
        '                    </td>
        cell = Me.__BuildControl__control74
        __ctrl.Add(cell)

        '<td class="FieldValue">
        '                        <TCA_BASE:Users2 ShowCurrentUser="True" SkipSecurityOnBind="true" ID="UsersOwner"
        '                            runat="server" />
        '                    </td>
        cell = Me.__BuildControl__control75
        __ctrl.Add(cell)
    End Sub

    '''<summary>
    '''TRServiceOwner builder method.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlTRServiceOwner() As Global.System.Web.UI.HtmlControls.HtmlTableRow
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlTableRow

        ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableRow

        Me.TRServiceOwner = ctrl

        '<tr id="TRServiceOwner" runat="server">
        '                    <td class="FieldName">
        '                        <TCAdmin:Label SkinID="Label" EnableViewState="False" ID="LabelServiceOwner" runat="server"
        '                            Text="Owner:"></TCAdmin:Label>
        '                    </td>
        '                    <td class="FieldValue">
        '                        <TCA_BASE:Users2 ShowCurrentUser="True" SkipSecurityOnBind="true" ID="UsersOwner"
        '                            runat="server" />
        '                    </td>
        '                </tr>
        ctrl.ID = "TRServiceOwner"
        Me.__BuildControl__control73(ctrl.Cells)

        __BuildControlTRServiceOwner = ctrl
    End Function

    '''<summary>
    '''UserDetails1 builder method.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlUserDetails1() As interface_base_usercontrols_userdetails_ascx
        Dim ctrl As interface_base_usercontrols_userdetails_ascx

        ctrl = New interface_base_usercontrols_userdetails_ascx

        Me.UserDetails1 = ctrl

        '<TCA_BASE:UserDetails NewUserMode="True" ID="UserDetails1" runat="server" Visible="False"
        '            DisplayToolBar="False" />
        ctrl.InitializeAsUserControl(Me.Page)
        ctrl.ID = "UserDetails1"
        ctrl.NewUserMode = True
        ctrl.Visible = False

        ctrl.DisplayToolBar = False

        __BuildControlUserDetails1 = ctrl
    End Function

    '''<summary>
    '''PanelServiceOwner builder method.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlPanelServiceOwner() As Global.TCAdmin.SDK.Web.UI.Panel
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.Panel
        Dim parser As Global.System.Web.UI.IParserAccessor

        ctrl = New Global.TCAdmin.SDK.Web.UI.Panel

        Me.PanelServiceOwner = ctrl

        '<TCAdmin:Panel runat="server" ID="PanelServiceOwner">
        '            <table cellspacing="0" cellpadding="0" border="0" class="Table">
        '                <tr>
        '                    <td class="TCAdmin_VerticalSpacer" colspan="2">
        '                    </td>
        '                </tr>
        '                <tr id="TRUserOptions" runat="server">
        '                    <td class="FieldName">
        '                    </td>
        '                    <td class="FieldValue">
        '                        <TCAdmin:RadioButton runat="server" ID="RadioButtonExistingUser" SkinID="RadioButton"
        '                            GroupName="Owner" Checked="True" Text="Existing user" AutoPostBack="True">
        '                        </TCAdmin:RadioButton>
        '                        <TCAdmin:RadioButton runat="server" ID="RadioButtonNewUser" SkinID="RadioButton" GroupName="Owner"
        '                            Text="New user" AutoPostBack="True">
        '                        </TCAdmin:RadioButton>
        '                    </td>
        '                </tr>
        '                <tr id="TRServiceOwner" runat="server">
        '                    <td class="FieldName">
        '                        <TCAdmin:Label SkinID="Label" EnableViewState="False" ID="LabelServiceOwner" runat="server"
        '                            Text="Owner:"></TCAdmin:Label>
        '                    </td>
        '                    <td class="FieldValue">
        '                        <TCA_BASE:Users2 ShowCurrentUser="True" SkipSecurityOnBind="true" ID="UsersOwner"
        '                            runat="server" />
        '                    </td>
        '                </tr>
        '                <tr>
        '                    <td class="TCAdmin_VerticalSpacer" colspan="2">
        '                    </td>
        '                </tr>
        '            </table>
        '            <TCA_BASE:UserDetails NewUserMode="True" ID="UserDetails1" runat="server" Visible="False"
        '            DisplayToolBar="False" />
        '        </TCAdmin:Panel>
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "PanelServiceOwner"
        parser = CType(ctrl, Global.System.Web.UI.IParserAccessor)

        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            <table cellspacing=""0"" cellpadding=""0"" border=""0"" class=""Table"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                <tr>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    <td class=""TCAdmin_VerticalSpacer"" colspan=""2"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                </tr>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                "))
        Dim tRUserOptions1 As Global.System.Web.UI.HtmlControls.HtmlTableRow = Me.__BuildControlTRUserOptions
        parser.AddParsedSubObject(tRUserOptions1)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                "))
        Dim tRServiceOwner1 As Global.System.Web.UI.HtmlControls.HtmlTableRow = Me.__BuildControlTRServiceOwner
        parser.AddParsedSubObject(tRServiceOwner1)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                <tr>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    <td class=""TCAdmin_VerticalSpacer"" colspan=""2"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                </tr>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            </table>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            "))
        Dim userDetails11 As interface_base_usercontrols_userdetails_ascx = Me.__BuildControlUserDetails1
        parser.AddParsedSubObject(userDetails11)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        "))

        __BuildControlPanelServiceOwner = ctrl
    End Function

    '''<summary>
    '''PageViewServiceOwner builder method.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlPageViewServiceOwner() As Global.Telerik.Web.UI.RadPageView
        Dim ctrl As Global.Telerik.Web.UI.RadPageView
        Dim parser As Global.System.Web.UI.IParserAccessor

        ctrl = New Global.Telerik.Web.UI.RadPageView

        Me.PageViewServiceOwner = ctrl

        '<Telerik:RadPageView runat="server" ID="PageViewServiceOwner" SkinID="RadPageView" Selected="True" style="height:auto;">
        '   <TCAdmin:Panel runat="server" ID="PanelServiceOwner">
        '   </TCAdmin:Panel>
        '</Telerik:RadPageView>
        ctrl.SkinID = "RadPageView"

        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "PageViewServiceOwner"
        ctrl.Selected = True
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "height:auto;")
        parser = CType(ctrl, Global.System.Web.UI.IParserAccessor)

        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        "))
        Dim panel1 As Global.TCAdmin.SDK.Web.UI.Panel = Me.__BuildControlPanelServiceOwner
        parser.AddParsedSubObject(panel1)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "))

        __BuildControlPageViewServiceOwner = ctrl
    End Function

    '''<summary>
    '''LabelGameServerPackage builder method.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLabelGameServerPackage() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.Label

        ctrl = New Global.TCAdmin.SDK.Web.UI.Label

        Me.LabelGameServerPackage = ctrl

        '<TCAdmin:Label SkinID="Label" EnableViewState="False" ID="LabelGameServerPackage" runat="server"
        '                            Text="Package:"></TCAdmin:Label>
        ctrl.SkinID = "Label"

        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelGameServerPackage"
        ctrl.EnableViewState = False
        ctrl.Text = "Package:"

        __BuildControlLabelGameServerPackage = ctrl
    End Function

    '''<summary>
    '''__BuildControl__control77 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control77() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim parser As Global.System.Web.UI.IParserAccessor

        '<td class="FieldName">
        '                            <TCAdmin:Label SkinID="Label" EnableViewState="False" ID="LabelGameServerPackage"
        '                                runat="server" Text="Package:"></TCAdmin:Label>
        '                        </td>
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldName")
        parser = CType(ctrl, Global.System.Web.UI.IParserAccessor)

        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            "))
        Dim label1 As Global.TCAdmin.SDK.Web.UI.Label = Me.__BuildControlLabelGameServerPackage
        parser.AddParsedSubObject(label1)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        "))

        Return ctrl
    End Function

    '''<summary>
    '''DropDownListGameServerPackage builder method.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlDropDownListGameServerPackage() As Global.TCAdmin.SDK.Web.UI.DropDownList
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.DropDownList

        ctrl = New Global.TCAdmin.SDK.Web.UI.DropDownList

        Me.DropDownListGameServerPackage = ctrl

        '<TCAdmin:DropDownList onget="" ID="DropDownListGameServerPackage" runat="server" 
        'DataValueField="UserPackageId" DataTextField="PackageName" AutoPostBack="True" 
        'ToolTip="Select the package where the game server will be created."></TCAdmin:DropDownList>
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "DropDownListGameServerPackage"
        ctrl.DataValueField = "UserPackageId"
        ctrl.DataTextField = "PackageName"
        ctrl.AutoPostBack = True
        ctrl.ToolTip = "Select the package where the game server will be created."

        __BuildControlDropDownListGameServerPackage = ctrl
    End Function

    '''<summary>
    '''LabelGameServerPackageSlots builder method.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLabelGameServerPackageSlots() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.Label

        ctrl = New Global.TCAdmin.SDK.Web.UI.Label

        Me.LabelGameServerPackageSlots = ctrl

        '<TCAdmin:Label SkinID="Label" ID="LabelGameServerPackageSlots" runat="server"></TCAdmin:Label>
        ctrl.SkinID = "Label"

        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelGameServerPackageSlots"

        __BuildControlLabelGameServerPackageSlots = ctrl
    End Function

    '''<summary>
    '''__BuildControl__control78 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control78() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim parser As Global.System.Web.UI.IParserAccessor

        '<td class="FieldValue">
        '                            <TCAdmin:DropDownList onget="" ID="DropDownListGameServerPackage" runat="server"
        '                                DataValueField="UserPackageId" DataTextField="PackageName" AutoPostBack="True"
        '                                ToolTip="Select the package where the game server will be created."></TCAdmin:DropDownList>
        '                            <TCAdmin:Label SkinID="Label" ID="LabelGameServerPackageSlots" runat="server"></TCAdmin:Label>
        '                        </td>
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldValue")
        parser = CType(ctrl, Global.System.Web.UI.IParserAccessor)

        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            "))
        Dim dropDownListGameServerPackage1 As Global.TCAdmin.SDK.Web.UI.DropDownList = Me.__BuildControlDropDownListGameServerPackage
        parser.AddParsedSubObject(dropDownListGameServerPackage1)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            "))
        Dim label1 As Global.TCAdmin.SDK.Web.UI.Label = Me.__BuildControlLabelGameServerPackageSlots
        parser.AddParsedSubObject(label1)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        "))

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control76 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control76(ByVal __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCellCollection)
        Dim cell As System.Web.UI.HtmlControls.HtmlTableCell

        '<td class="FieldName">
        '                            <TCAdmin:Label SkinID="Label" EnableViewState="False" ID="LabelGameServerPackage"
        '                                runat="server" Text="Package:"></TCAdmin:Label>
        '                        </td>
        cell = Me.__BuildControl__control77
        __ctrl.Add(cell)

        '<td class="FieldValue">
        '                            <TCAdmin:DropDownList onget="" ID="DropDownListGameServerPackage" runat="server"
        '                                DataValueField="UserPackageId" DataTextField="PackageName" AutoPostBack="True"
        '                                ToolTip="Select the package where the game server will be created."></TCAdmin:DropDownList>
        '                            <TCAdmin:Label SkinID="Label" ID="LabelGameServerPackageSlots" runat="server"></TCAdmin:Label>
        '                        </td>
        cell = Me.__BuildControl__control78
        __ctrl.Add(cell)
    End Sub

    '''<summary>
    '''TRGameServerPackage builder method.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlTRGameServerPackage() As Global.System.Web.UI.HtmlControls.HtmlTableRow
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlTableRow

        ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableRow

        Me.TRGameServerPackage = ctrl

        '<tr id="TRGameServerPackage" runat="server" visible="False">
        '                        <td class="FieldName">
        '                            <TCAdmin:Label SkinID="Label" EnableViewState="False" ID="LabelGameServerPackage"
        '                                runat="server" Text="Package:"></TCAdmin:Label>
        '                        </td>
        '                        <td class="FieldValue">
        '                            <TCAdmin:DropDownList onget="" ID="DropDownListGameServerPackage" runat="server"
        '                                DataValueField="UserPackageId" DataTextField="PackageName" AutoPostBack="True"
        '                                ToolTip="Select the package where the game server will be created."></TCAdmin:DropDownList>
        '                            <TCAdmin:Label SkinID="Label" ID="LabelGameServerPackageSlots" runat="server"></TCAdmin:Label>
        '                        </td>
        '                    </tr>
        ctrl.ID = "TRGameServerPackage"
        ctrl.Visible = False
        Me.__BuildControl__control76(ctrl.Cells)

        __BuildControlTRGameServerPackage = ctrl
    End Function

    '''<summary>
    '''LabelGameServerDedicatedServer builder method.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLabelGameServerDedicatedServer() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.Label

        ctrl = New Global.TCAdmin.SDK.Web.UI.Label

        Me.LabelGameServerDedicatedServer = ctrl

        '<TCAdmin:Label SkinID="Label" EnableViewState="False" ID="LabelGameServerDedicatedServer"
        '                                runat="server" Text="Server:"></TCAdmin:Label>
        ctrl.SkinID = "Label"

        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelGameServerDedicatedServer"
        ctrl.EnableViewState = False
        ctrl.Text = "Server:"

        __BuildControlLabelGameServerDedicatedServer = ctrl
    End Function

    '''<summary>
    '''__BuildControl__control80 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control80() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim parser As Global.System.Web.UI.IParserAccessor

        '<td class="FieldName">
        '                            <TCAdmin:Label SkinID="Label" EnableViewState="False" ID="LabelGameServerDedicatedServer"
        '                                runat="server" Text="Server:"></TCAdmin:Label>
        '                        </td>
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldName")
        parser = CType(ctrl, Global.System.Web.UI.IParserAccessor)

        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            "))
        Dim label1 As Global.TCAdmin.SDK.Web.UI.Label = Me.__BuildControlLabelGameServerDedicatedServer
        parser.AddParsedSubObject(label1)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        "))

        Return ctrl
    End Function

    '''<summary>
    '''ServersGameServerDedicatedServer builder method.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlServersGameServerDedicatedServer() As interface_base_usercontrols_objectselection_servers_ascx
        Dim ctrl As interface_base_usercontrols_objectselection_servers_ascx

        ctrl = New interface_base_usercontrols_objectselection_servers_ascx

        Me.ServersGameServerDedicatedServer = ctrl

        '<TCA_BASE:Servers AutoPostBack="True" AutoDataBind="False" ID="ServersGameServerDedicatedServer"
        '                                runat="server" />
        ctrl.InitializeAsUserControl(Me.Page)
        ctrl.ID = "ServersGameServerDedicatedServer"
        ctrl.AutoPostBack = True
        ctrl.AutoDataBind = False

        __BuildControlServersGameServerDedicatedServer = ctrl
    End Function

    '''<summary>
    '''LabelGameServerLimits builder method.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLabelGameServerLimits() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.Label

        ctrl = New Global.TCAdmin.SDK.Web.UI.Label

        Me.LabelGameServerLimits = ctrl

        '<TCAdmin:Label SkinID="Label" ID="LabelGameServerLimits" runat="server"></TCAdmin:Label>
        ctrl.SkinID = "Label"

        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelGameServerLimits"

        __BuildControlLabelGameServerLimits = ctrl
    End Function

    '''<summary>
    '''__BuildControl__control81 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control81() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim parser As Global.System.Web.UI.IParserAccessor

        '<td class="FieldValue">
        '                            <TCA_BASE:Servers AutoPostBack="True" AutoDataBind="False" ID="ServersGameServerDedicatedServer"
        '                                runat="server" />
        '                            <TCAdmin:Label SkinID="Label" ID="LabelGameServerLimits" runat="server"></TCAdmin:Label>
        '                        </td>
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldValue")
        parser = CType(ctrl, Global.System.Web.UI.IParserAccessor)

        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            "))
        Dim servers1 As interface_base_usercontrols_objectselection_servers_ascx = Me.__BuildControlServersGameServerDedicatedServer
        parser.AddParsedSubObject(servers1)
        Dim label1 As Global.TCAdmin.SDK.Web.UI.Label = Me.__BuildControlLabelGameServerLimits
        parser.AddParsedSubObject(label1)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        "))

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control79 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control79(ByVal __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCellCollection)
        Dim cell As System.Web.UI.HtmlControls.HtmlTableCell

        '<td class="FieldName">
        '                            <TCAdmin:Label SkinID="Label" EnableViewState="False" ID="LabelGameServerDedicatedServer"
        '                                runat="server" Text="Server:"></TCAdmin:Label>
        '                        </td>
        cell = Me.__BuildControl__control80
        __ctrl.Add(cell)

        '<td class="FieldValue">
        '                            <TCA_BASE:Servers AutoPostBack="True" AutoDataBind="False" ID="ServersGameServerDedicatedServer"
        '                                runat="server" />
        '                            <TCAdmin:Label SkinID="Label" ID="LabelGameServerLimits" runat="server"></TCAdmin:Label>
        '                        </td>
        cell = Me.__BuildControl__control81
        __ctrl.Add(cell)
    End Sub

    '''<summary>
    '''TRGameServerDedicatedServer builder method.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlTRGameServerDedicatedServer() As Global.System.Web.UI.HtmlControls.HtmlTableRow
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlTableRow

        ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableRow

        Me.TRGameServerDedicatedServer = ctrl

        '<tr id="TRGameServerDedicatedServer" runat="server" visible="False">
        '                        <td class="FieldName">
        '                            <TCAdmin:Label SkinID="Label" EnableViewState="False" ID="LabelGameServerDedicatedServer"
        '                                runat="server" Text="Server:"></TCAdmin:Label>
        '                        </td>
        '                        <td class="FieldValue">
        '                            <TCA_BASE:Servers AutoPostBack="True" AutoDataBind="False" ID="ServersGameServerDedicatedServer"
        '                                runat="server" />
        '                            <TCAdmin:Label SkinID="Label" ID="LabelGameServerLimits" runat="server"></TCAdmin:Label>
        '                        </td>
        '                    </tr>
        ctrl.ID = "TRGameServerDedicatedServer"
        ctrl.Visible = False
        Me.__BuildControl__control79(ctrl.Cells)

        __BuildControlTRGameServerDedicatedServer = ctrl
    End Function

    '''<summary>
    '''LabelGameServerLocation builder method.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLabelGameServerLocation() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.Label

        ctrl = New Global.TCAdmin.SDK.Web.UI.Label

        Me.LabelGameServerLocation = ctrl

        '<TCAdmin:Label SkinID="Label" EnableViewState="False" ID="LabelGameServerLocation"
        '                                runat="server" Text="Location:"></TCAdmin:Label>
        ctrl.SkinID = "Label"

        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelGameServerLocation"
        ctrl.EnableViewState = False
        ctrl.Text = "Location:"

        __BuildControlLabelGameServerLocation = ctrl
    End Function

    '''<summary>
    '''__BuildControl__control83 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control83() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim parser As Global.System.Web.UI.IParserAccessor

        '<td class="FieldName">
        '                                <TCAdmin:Label SkinID="Label" EnableViewState="False" ID="LabelGameServerLocation"
        '                                    runat="server" Text="Location:"></TCAdmin:Label>
        '                            </td>
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldName")
        parser = CType(ctrl, Global.System.Web.UI.IParserAccessor)

        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                "))
        Dim label1 As Global.TCAdmin.SDK.Web.UI.Label = Me.__BuildControlLabelGameServerLocation
        parser.AddParsedSubObject(label1)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            "))

        Return ctrl
    End Function

    '''<summary>
    '''DropDownListGameServerLocation builder method.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlDropDownListGameServerLocation() As Global.TCAdmin.SDK.Web.UI.DropDownList
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.DropDownList

        ctrl = New Global.TCAdmin.SDK.Web.UI.DropDownList

        Me.DropDownListGameServerLocation = ctrl

        '<TCAdmin:DropDownList onget="" ID="DropDownListGameServerLocation" runat="server" 
        'DataValueField="DatacenterId" DataTextField="Location" AutoPostBack="True"></TCAdmin:DropDownList>
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "DropDownListGameServerLocation"
        ctrl.DataValueField = "DatacenterId"
        ctrl.DataTextField = "Location"
        ctrl.AutoPostBack = True

        __BuildControlDropDownListGameServerLocation = ctrl
    End Function

    '''<summary>
    '''__BuildControl__control84 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control84() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim parser As Global.System.Web.UI.IParserAccessor

        '<td class="FieldValue">
        '                                <TCAdmin:DropDownList onget="" ID="DropDownListGameServerLocation" runat="server"
        '                                    DataValueField="DatacenterId" DataTextField="Location" AutoPostBack="True"></TCAdmin:DropDownList>
        '                            </td>
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldValue")
        parser = CType(ctrl, Global.System.Web.UI.IParserAccessor)

        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                "))
        Dim dropDownListGameServerLocation1 As Global.TCAdmin.SDK.Web.UI.DropDownList = Me.__BuildControlDropDownListGameServerLocation
        parser.AddParsedSubObject(dropDownListGameServerLocation1)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            "))

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control82 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control82(ByVal __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCellCollection)
        Dim cell As System.Web.UI.HtmlControls.HtmlTableCell

        '<td class="FieldName">
        '                                <TCAdmin:Label SkinID="Label" EnableViewState="False" ID="LabelGameServerLocation"
        '                                    runat="server" Text="Location:"></TCAdmin:Label>
        '                            </td>
        cell = Me.__BuildControl__control83
        __ctrl.Add(cell)

        '<td class="FieldValue">
        '                                <TCAdmin:DropDownList onget="" ID="DropDownListGameServerLocation" runat="server"
        '                                    DataValueField="DatacenterId" DataTextField="Location" AutoPostBack="True"></TCAdmin:DropDownList>
        '                            </td>
        cell = Me.__BuildControl__control84
        __ctrl.Add(cell)
    End Sub

    '''<summary>
    '''TRGameServerLocation builder method.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlTRGameServerLocation() As Global.System.Web.UI.HtmlControls.HtmlTableRow
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlTableRow

        ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableRow

        Me.TRGameServerLocation = ctrl

        '<tr id="TRGameServerLocation" runat="server" visible="False">
        '                            <td class="FieldName">
        '                                <TCAdmin:Label SkinID="Label" EnableViewState="False" ID="LabelGameServerLocation"
        '                                    runat="server" Text="Location:"></TCAdmin:Label>
        '                            </td>
        '                            <td class="FieldValue">
        '                                <TCAdmin:DropDownList onget="" ID="DropDownListGameServerLocation" runat="server"
        '                                    DataValueField="DatacenterId" DataTextField="Location" AutoPostBack="True"></TCAdmin:DropDownList>
        '                            </td>
        '                        </tr>
        ctrl.ID = "TRGameServerLocation"
        ctrl.Visible = False
        Me.__BuildControl__control82(ctrl.Cells)

        __BuildControlTRGameServerLocation = ctrl
    End Function

    '''<summary>
    '''LabelGameServer builder method.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLabelGameServer() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.Label

        ctrl = New Global.TCAdmin.SDK.Web.UI.Label

        Me.LabelGameServer = ctrl

        '<TCAdmin:Label SkinID="Label" EnableViewState="False" ID="LabelGameServer" runat="server"
        '                            Text="Game Server:"></TCAdmin:Label>
        ctrl.SkinID = "Label"

        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelGameServer"
        ctrl.EnableViewState = False
        ctrl.Text = "Game Server:"

        __BuildControlLabelGameServer = ctrl
    End Function

    '''<summary>
    '''DropDownListGameServers builder method.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlDropDownListGameServers() As Global.TCAdmin.SDK.Web.UI.DropDownList
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.DropDownList

        ctrl = New Global.TCAdmin.SDK.Web.UI.DropDownList

        Me.DropDownListGameServers = ctrl

        '<TCAdmin:DropDownList SkinID="DropDownList" ID="DropDownListGameServers" runat="server"
        '                            AutoPostBack="True" DataTextField="Name" DataValueField="GameId"></TCAdmin:DropDownList>
        ctrl.SkinID = "DropDownList"

        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "DropDownListGameServers"
        ctrl.AutoPostBack = True
        ctrl.DataTextField = "Name"
        ctrl.DataValueField = "GameId"

        __BuildControlDropDownListGameServers = ctrl
    End Function

    '''<summary>
    '''CheckBoxShowHiddenGameServers builder method.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlCheckBoxShowHiddenGameServers() As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.CheckBox

        ctrl = New Global.TCAdmin.SDK.Web.UI.CheckBox

        Me.CheckBoxShowHiddenGameServers = ctrl

        '<TCAdmin:CheckBox SkinID="CheckBox" ID="CheckBoxShowHiddenGameServers" runat="server"
        '                            Text="Show hidden" ToolTip="Show game servers that have 'Show in create list' unchecked."
        '                            Visible="False" AutoPostBack="True"></TCAdmin:CheckBox>
        ctrl.SkinID = "CheckBox"

        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "CheckBoxShowHiddenGameServers"
        ctrl.Text = "Show hidden"
        ctrl.ToolTip = "Show game servers that have 'Show in create list' unchecked."
        ctrl.Visible = False

        ctrl.AutoPostBack = True

        __BuildControlCheckBoxShowHiddenGameServers = ctrl
    End Function

End Class
End Namespace
