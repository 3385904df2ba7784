Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls

Namespace ASP
    <System.Runtime.CompilerServices.CompilerGlobalScope()>
    Public Class interface_gamehosting_usercontrols_processbatchcreate_ascx
        Inherits Global.Web.GameHosting.ProcessBatchCreate

        Private Shared __initialized As Boolean
        Private Shared __stringResource As Object

        <DebuggerNonUserCode()>
        Public Sub New()
            MyBase.New()
            Me.AppRelativeVirtualPath = "~/Interface/GameHosting/UserControls/ProcessBatchCreate.ascx"
            If Not __initialized Then
                __stringResource = Me.ReadStringResource()
                __initialized = True
            End If
        End Sub

        '''<summary>
        '''Profile property.
        '''</summary>
        '''<remarks>
        '''Auto-generated property.
        '''</remarks>
        Protected ReadOnly Property Profile() As Global.System.Web.Profile.DefaultProfile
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
        '''<remarks>
        '''Auto-generated property.
        '''</remarks>
        Protected Shadows ReadOnly Property ApplicationInstance() As global_asax
            Get
                Return CType(Me.Context.ApplicationInstance, global_asax)
            End Get
        End Property

        <DebuggerNonUserCode()>
        Private Function __BuildControlLabelOwner() As Global.TCAdmin.SDK.Web.UI.Label
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
            LabelOwner = ctrl
            ctrl.SkinID = "Label"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "LabelOwner"
            ctrl.Text = "Owner:"
            ctrl.EnableViewState = False
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlUsersOwner() As interface_base_usercontrols_objectselection_users_ascx
            Dim ctrl As New interface_base_usercontrols_objectselection_users_ascx()
            UsersOwner = ctrl
            ctrl.InitializeAsUserControl(Me.Page)
            ctrl.ID = "UsersOwner"
            ctrl.ShowCurrentUser = True
            ctrl.SkipSecurityOnBind = True
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlLabelGame() As Global.TCAdmin.SDK.Web.UI.Label
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
            LabelGame = ctrl
            ctrl.SkinID = "Label"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "LabelGame"
            ctrl.Text = "Game:"
            ctrl.EnableViewState = False
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlDropDownListGame() As Global.TCAdmin.SDK.Web.UI.DropDownList
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.DropDownList()
            DropDownListGame = ctrl
            ctrl.SkinID = "DropDownList"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "DropDownListGame"
            ctrl.AutoPostBack = True
            ctrl.DataTextField = "NameWithOperatingSystem"
            ctrl.DataValueField = "GameId"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlLabelSlots() As Global.TCAdmin.SDK.Web.UI.Label
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
            LabelSlots = ctrl
            ctrl.SkinID = "Label"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "LabelSlots"
            ctrl.EnableViewState = False
            ctrl.Text = "Slots:"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlNumericTextBoxSlots() As Global.TCAdmin.SDK.Web.UI.NumericTextBox
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.NumericTextBox()
            NumericTextBoxSlots = ctrl
            ctrl.SkinID = "NumericTextBoxUInt"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "NumericTextBoxSlots"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlCheckBoxPrivate() As Global.TCAdmin.SDK.Web.UI.CheckBox
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.CheckBox()
            CheckBoxPrivate = ctrl
            ctrl.SkinID = "CheckBox"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "CheckBoxPrivate"
            ctrl.AutoPostBack = True
            ctrl.Text = "Private"
            CType(ctrl, IAttributeAccessor).SetAttribute("onclick", "privateSlots();")
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlBrandedNameCell() As HtmlTableCell
            Dim ctrl As New HtmlTableCell("td")
            CType(ctrl, IAttributeAccessor).SetAttribute("class", "FieldName")
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlCheckBoxBranded() As Global.TCAdmin.SDK.Web.UI.CheckBox
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.CheckBox()
            CheckBoxBranded = ctrl
            ctrl.SkinID = "CheckBox"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "CheckBoxBranded"
            ctrl.Text = "Branded"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlBrandedValueCell() As HtmlTableCell
            Dim ctrl As New HtmlTableCell("td")
            CType(ctrl, IAttributeAccessor).SetAttribute("class", "FieldValue")
            Dim checkBranded As Global.TCAdmin.SDK.Web.UI.CheckBox
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            checkBranded = Me.__BuildControlCheckBoxBranded()
            parser.AddParsedSubObject(checkBranded)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControlBrandedCells(ByVal cells As HtmlTableCellCollection)
            Dim nameCell As HtmlTableCell = Me.__BuildControlBrandedNameCell()
            cells.Add(nameCell)
            Dim valueCell As HtmlTableCell = Me.__BuildControlBrandedValueCell()
            cells.Add(valueCell)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControlTRGameServerBranded() As HtmlTableRow
            Dim ctrl As New HtmlTableRow()
            TRGameServerBranded = ctrl
            ctrl.ID = "TRGameServerBranded"
            ctrl.Visible = False
            Me.__BuildControlBrandedCells(ctrl.Cells)
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlLabelCreateUsing() As Global.TCAdmin.SDK.Web.UI.Label
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
            LabelCreateUsing = ctrl
            ctrl.SkinID = "Label"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "LabelCreateUsing"
            ctrl.EnableViewState = False
            ctrl.Text = "Create Using:"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlRadioButtonDefaultValues() As Global.TCAdmin.SDK.Web.UI.RadioButton
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.RadioButton()
            RadioButtonDefaultValues = ctrl
            ctrl.SkinID = "RadioButton"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "RadioButtonDefaultValues"
            ctrl.AutoPostBack = True
            ctrl.Checked = True
            ctrl.GroupName = "CreateUsing"
            ctrl.Text = "Default values"
            ctrl.Enabled = False
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlRadioButtonConfigEditor() As Global.TCAdmin.SDK.Web.UI.RadioButton
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.RadioButton()
            RadioButtonConfigEditor = ctrl
            ctrl.SkinID = "RadioButton"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "RadioButtonConfigEditor"
            ctrl.AutoPostBack = True
            ctrl.GroupName = "CreateUsing"
            ctrl.Text = "Configuration editor"
            ctrl.Enabled = False
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlPlaceHolderCreateSettings() As Global.TCAdmin.SDK.Web.UI.PlaceHolder
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.PlaceHolder()
            PlaceHolderCreateSettings = ctrl
            ctrl.ID = "PlaceHolderCreateSettings"
            ctrl.EnableViewState = False
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlLabelServerTitle() As Global.TCAdmin.SDK.Web.UI.Label
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
            ctrl.TemplateControl = Me
            ctrl.SkinID = "Label"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "LabelServerTitle"
            ctrl.Text = "Server"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlLabelServices() As Global.TCAdmin.SDK.Web.UI.Label
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
            ctrl.TemplateControl = Me
            ctrl.SkinID = "Label"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "LabelServices"
            ctrl.Font.Bold = True
            ctrl.Text = "Number of Services"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControlHeaderTemplate(ByVal container As Control)
            Dim labelTitle As Global.TCAdmin.SDK.Web.UI.Label
            Dim labelCount As Global.TCAdmin.SDK.Web.UI.Label
            Dim parser As IParserAccessor = container
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            <tr class=""TableBorder"">" & vbCrLf & "                <td class=""Centered"" style=""border-left-width:1px"">" & vbCrLf & "                    "))
            labelTitle = Me.__BuildControlLabelServerTitle()
            parser.AddParsedSubObject(labelTitle)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                </td>" & vbCrLf & "                <td class=""FieldValue"">" & vbCrLf & "                    "))
            labelCount = Me.__BuildControlLabelServices()
            parser.AddParsedSubObject(labelCount)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                </td>" & vbCrLf & "            </tr>" & vbCrLf & "    "))
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControlHiddenFieldServerId() As Global.TCAdmin.SDK.Web.UI.HiddenField
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.HiddenField()
            ctrl.TemplateControl = Me
            ctrl.ID = "HiddenFieldServerId"
            AddHandler ctrl.DataBinding, AddressOf Me.__DataBindingHiddenFieldServerId
            Return ctrl
        End Function

        Public Sub __DataBindingHiddenFieldServerId(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim container As RepeaterItem
            Dim target As Global.TCAdmin.SDK.Web.UI.HiddenField = CType(sender, Global.TCAdmin.SDK.Web.UI.HiddenField)
            container = CType(target.BindingContainer, RepeaterItem)
            target.Value = System.Convert.ToString(Me.Eval("ServerId"), System.Globalization.CultureInfo.CurrentCulture)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControlLabelServer() As Global.TCAdmin.SDK.Web.UI.Label
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
            ctrl.TemplateControl = Me
            ctrl.SkinID = "Label"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "LabelServer"
            AddHandler ctrl.DataBinding, AddressOf Me.__DataBindingLabelServer
            Return ctrl
        End Function

        Public Sub __DataBindingLabelServer(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim container As RepeaterItem
            Dim target As Global.TCAdmin.SDK.Web.UI.Label = CType(sender, Global.TCAdmin.SDK.Web.UI.Label)
            container = CType(target.BindingContainer, RepeaterItem)
            target.Text = System.Convert.ToString(Me.Eval("Name"), System.Globalization.CultureInfo.CurrentCulture)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControlNumericTextBoxServices() As Global.TCAdmin.SDK.Web.UI.NumericTextBox
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.NumericTextBox()
            ctrl.TemplateControl = Me
            ctrl.SkinID = "NumericTextBoxUInt"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "NumericTextBoxServices"
            ctrl.ToolTip = "Enter the number of services to create on this server."
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControlItemTemplate(ByVal container As Control)
            Dim hiddenServerId As Global.TCAdmin.SDK.Web.UI.HiddenField
            Dim labelName As Global.TCAdmin.SDK.Web.UI.Label
            Dim textServices As Global.TCAdmin.SDK.Web.UI.NumericTextBox
            Dim parser As IParserAccessor = container
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        <tr class=""TableBorder"">" & vbCrLf & "            <td class=""Centered"" style=""border-left-width:1px"">" & vbCrLf & "                "))
            hiddenServerId = Me.__BuildControlHiddenFieldServerId()
            parser.AddParsedSubObject(hiddenServerId)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                "))
            labelName = Me.__BuildControlLabelServer()
            parser.AddParsedSubObject(labelName)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            </td>" & vbCrLf & "            <td class=""FieldValue"">" & vbCrLf & "                "))
            textServices = Me.__BuildControlNumericTextBoxServices()
            parser.AddParsedSubObject(textServices)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            </td>" & vbCrLf & "        </tr>" & vbCrLf & "    "))
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControlLabelInformation() As Global.TCAdmin.SDK.Web.UI.Label
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
            ctrl.TemplateControl = Me
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "LabelInformation"
            ctrl.CssClass = "LabelOff"
            ctrl.Text = "One task per server will be created."
            ctrl.EnableViewState = False
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlLabelInformation2() As Global.TCAdmin.SDK.Web.UI.Label
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
            ctrl.TemplateControl = Me
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "LabelInformation2"
            ctrl.CssClass = "LabelOff"
            ctrl.Text = "Place files in each server or enable 'Keep a local copy of downloaded files'."
            ctrl.EnableViewState = False
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControlFooterTemplate(ByVal container As Control)
            Dim labelInfo As Global.TCAdmin.SDK.Web.UI.Label
            Dim labelInfo2 As Global.TCAdmin.SDK.Web.UI.Label
            Dim parser As IParserAccessor = container
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        <tr class=""TableBorder"">" & vbCrLf & "            <td colspan=""2"" style=""border-right-width:0px""></td>" & vbCrLf & "        </tr>" & vbCrLf & "        <tr>" & vbCrLf & "            <td colspan=""2"" align=""center"">" & vbCrLf & "                "))
            labelInfo = Me.__BuildControlLabelInformation()
            parser.AddParsedSubObject(labelInfo)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            </td>" & vbCrLf & "        </tr>" & vbCrLf & "        <tr>" & vbCrLf & "            <td colspan=""2"" align=""center"">" & vbCrLf & "                "))
            labelInfo2 = Me.__BuildControlLabelInformation2()
            parser.AddParsedSubObject(labelInfo2)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            </td>" & vbCrLf & "        </tr>" & vbCrLf & "    "))
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControlRepeaterServers() As Repeater
            Dim ctrl As New Repeater()
            RepeaterServers = ctrl
            ctrl.HeaderTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf Me.__BuildControlHeaderTemplate))
            ctrl.ItemTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf Me.__BuildControlItemTemplate))
            ctrl.FooterTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf Me.__BuildControlFooterTemplate))
            ctrl.ID = "RepeaterServers"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlRadScriptBlock() As Global.Telerik.Web.UI.RadScriptBlock
            Dim ctrl As New Global.Telerik.Web.UI.RadScriptBlock()
            RadScriptBlock = ctrl
            ctrl.ID = "RadScriptBlock"
            ctrl.SetRenderMethodDelegate(New RenderMethod(AddressOf Me.__RenderRadScriptBlock))
            Return ctrl
        End Function

        Private Sub __RenderRadScriptBlock(ByVal writer As HtmlTextWriter, ByVal parameterContainer As Control)
            writer.Write(vbCrLf & vbCrLf & "    <script type=""text/javascript"">" & vbCrLf & "        function privateSlots() {" & vbCrLf & "            cbx = $get('")
            writer.Write(CheckBoxPrivate.ClientID)
            writer.Write("');" & vbCrLf & "            rbt = $get('")
            writer.Write(RadioButtonDefaultValues.ClientID)
            writer.Write("');" & vbCrLf & "            if (window.PrivatePasswordTextBox) {" & vbCrLf & "                window.PrivatePasswordTextBox.disabled = !cbx.checked;" & vbCrLf & "            }" & vbCrLf & "        }" & vbCrLf & "    </script>" & vbCrLf)
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControlTree(ByVal root As interface_gamehosting_usercontrols_processbatchcreate_ascx)
            Dim ownerLabel As Global.TCAdmin.SDK.Web.UI.Label
            Dim defaultValuesRadio As Global.TCAdmin.SDK.Web.UI.RadioButton
            Dim configEditorRadio As Global.TCAdmin.SDK.Web.UI.RadioButton
            Dim createSettingsHolder As Global.TCAdmin.SDK.Web.UI.PlaceHolder
            Dim serversRepeater As Repeater
            Dim scriptBlock As Global.Telerik.Web.UI.RadScriptBlock
            Dim ownerSelection As interface_base_usercontrols_objectselection_users_ascx
            Dim gameLabel As Global.TCAdmin.SDK.Web.UI.Label
            Dim gameList As Global.TCAdmin.SDK.Web.UI.DropDownList
            Dim slotsLabel As Global.TCAdmin.SDK.Web.UI.Label
            Dim slotsText As Global.TCAdmin.SDK.Web.UI.NumericTextBox
            Dim privateCheck As Global.TCAdmin.SDK.Web.UI.CheckBox
            Dim brandedRow As HtmlTableRow
            Dim createUsingLabel As Global.TCAdmin.SDK.Web.UI.Label
            Dim parser As IParserAccessor = root
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "<tr>" & vbCrLf & "    <td class=""FieldName"">"))
            ownerLabel = Me.__BuildControlLabelOwner()
            parser.AddParsedSubObject(ownerLabel)
            parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "    <td class=""FieldValue"">" & vbCrLf & "        "))
            ownerSelection = Me.__BuildControlUsersOwner()
            parser.AddParsedSubObject(ownerSelection)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    </td>" & vbCrLf & "</tr>" & vbCrLf & "<tr>" & vbCrLf & "    <td class=""FieldName"">"))
            gameLabel = Me.__BuildControlLabelGame()
            parser.AddParsedSubObject(gameLabel)
            parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "    <td class=""FieldValue"">" & vbCrLf & "        "))
            gameList = Me.__BuildControlDropDownListGame()
            parser.AddParsedSubObject(gameList)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    </td>" & vbCrLf & "</tr>" & vbCrLf & "<tr>" & vbCrLf & "    <td class=""FieldName"">" & vbCrLf & "        "))
            slotsLabel = Me.__BuildControlLabelSlots()
            parser.AddParsedSubObject(slotsLabel)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    </td>" & vbCrLf & "    <td class=""FieldValue"">" & vbCrLf & "        "))
            slotsText = Me.__BuildControlNumericTextBoxSlots()
            parser.AddParsedSubObject(slotsText)
            privateCheck = Me.__BuildControlCheckBoxPrivate()
            parser.AddParsedSubObject(privateCheck)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    </td>" & vbCrLf & "</tr>" & vbCrLf))
            brandedRow = Me.__BuildControlTRGameServerBranded()
            parser.AddParsedSubObject(brandedRow)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "<tr>" & vbCrLf & "    <td class=""FieldName"">" & vbCrLf & "        "))
            createUsingLabel = Me.__BuildControlLabelCreateUsing()
            parser.AddParsedSubObject(createUsingLabel)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    </td>" & vbCrLf & "    <td class=""FieldValue"">" & vbCrLf & "        "))
            defaultValuesRadio = Me.__BuildControlRadioButtonDefaultValues()
            parser.AddParsedSubObject(defaultValuesRadio)
            configEditorRadio = Me.__BuildControlRadioButtonConfigEditor()
            parser.AddParsedSubObject(configEditorRadio)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    </td>" & vbCrLf & "</tr>" & vbCrLf))
            createSettingsHolder = Me.__BuildControlPlaceHolderCreateSettings()
            parser.AddParsedSubObject(createSettingsHolder)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf))
            serversRepeater = Me.__BuildControlRepeaterServers()
            parser.AddParsedSubObject(serversRepeater)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf))
            scriptBlock = Me.__BuildControlRadScriptBlock()
            parser.AddParsedSubObject(scriptBlock)
        End Sub

        <DebuggerNonUserCode()>
        Protected Overrides Sub FrameworkInitialize()
            MyBase.FrameworkInitialize()
            Me.SetStringResourcePointer(__stringResource, 0)
            Me.__BuildControlTree(Me)
        End Sub
    End Class
End Namespace
