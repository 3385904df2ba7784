Namespace ASP
<System.Runtime.CompilerServices.CompilerGlobalScope()>
Public Class interface_support_usercontrols_mysupportticketdetails_ascx
    Inherits Global.Web.Support.MySupportTicketDetails

    Private Shared __initialized As Boolean

    Private Shared __stringResource As Object

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Sub New()
        MyBase.New()
        Me.AppRelativeVirtualPath = "~/Interface/Support/UserControls/MySupportTicketDetails.ascx"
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
    Protected ReadOnly Property Profile() As System.Web.Profile.DefaultProfile
        Get
            Return CType(Me.Context.Profile,System.Web.Profile.DefaultProfile)
        End Get
    End Property

    Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
        Get
            Return False
        End Get
    End Property

    '''<summary>
    '''Application property.
    '''</summary>
    '''<remarks>
    '''Auto-generated property.
    '''</remarks>
    Protected ReadOnly Property ApplicationInstance() As Global.ASP.global_asax
        Get
            Return CType(Me.Context.ApplicationInstance,Global.ASP.global_asax)
        End Get
    End Property

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadAjaxManager1() As Global.Telerik.Web.UI.RadAjaxManagerProxy
        Dim proxy As Global.Telerik.Web.UI.RadAjaxManagerProxy = New Global.Telerik.Web.UI.RadAjaxManagerProxy()
        Me.RadAjaxManager1 = proxy
        proxy.ID = "RadAjaxManager1"
        Return proxy
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTabSupportTicketDetails() As Global.Telerik.Web.UI.RadTab
        Dim tab As Global.Telerik.Web.UI.RadTab = New Global.Telerik.Web.UI.RadTab()
        Me.TabSupportTicketDetails = tab
        tab.ApplyStyleSheetSkin(Me.Page)
        tab.Text = "Support Ticket"
        tab.PageViewID = "PageViewSupportTicketDetails"
        CType(tab, System.Web.UI.IAttributeAccessor).SetAttribute("ID", "TabSupportTicketDetails")
        tab.Visible = False
        Return tab
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control2(ByVal __ctrl As Global.Telerik.Web.UI.RadTabCollection)
        Dim tab As Global.Telerik.Web.UI.RadTab = Me.__BuildControlTabSupportTicketDetails()
        __ctrl.Add(tab)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadTabStripSupportTicketDetails() As Global.Telerik.Web.UI.RadTabStrip
        Dim tabStrip As Global.Telerik.Web.UI.RadTabStrip = New Global.Telerik.Web.UI.RadTabStrip()
        Me.RadTabStripSupportTicketDetails = tabStrip
        tabStrip.SkinID = "RadTabStrip"
        tabStrip.ApplyStyleSheetSkin(Me.Page)
        tabStrip.ID = "RadTabStripSupportTicketDetails"
        tabStrip.MultiPageID = "RadMultiPageSupportTicketDetails"
        tabStrip.SelectedIndex = 0
        Me.__BuildControl__control2(tabStrip.Tabs)
        Return tabStrip
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTabToolBar1() As interface_base_usercontrols_tabtoolbar_ascx
        Dim toolBar As interface_base_usercontrols_tabtoolbar_ascx = New interface_base_usercontrols_tabtoolbar_ascx()
        Me.TabToolBar1 = toolBar
        toolBar.InitializeAsUserControl(Me.Page)
        toolBar.ID = "TabToolBar1"
        Return toolBar
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelDepartment() As Global.TCAdmin.SDK.Web.UI.Label
        Dim label As Global.TCAdmin.SDK.Web.UI.Label = New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelDepartment = label
        label.SkinID = "Label"
        label.ApplyStyleSheetSkin(Me.Page)
        label.ID = "LabelDepartment"
        label.Text = "Department:"
        label.EnableViewState = False
        Return label
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlDropDownListDepartment() As Global.TCAdmin.SDK.Web.UI.DropDownList
        Dim list As Global.TCAdmin.SDK.Web.UI.DropDownList = New Global.TCAdmin.SDK.Web.UI.DropDownList()
        Me.DropDownListDepartment = list
        list.SkinID = "DropDownList"
        list.ApplyStyleSheetSkin(Me.Page)
        list.ID = "DropDownListDepartment"
        list.DataTextField = "Name"
        list.DataValueField = "SupportCategoryId"
        Return list
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelDepartmentDisplay() As Global.TCAdmin.SDK.Web.UI.Label
        Dim label As Global.TCAdmin.SDK.Web.UI.Label = New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelDepartmentDisplay = label
        label.SkinID = "Label"
        label.ApplyStyleSheetSkin(Me.Page)
        label.ID = "LabelDepartmentDisplay"
        label.Visible = False
        Return label
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelPriority() As Global.TCAdmin.SDK.Web.UI.Label
        Dim label As Global.TCAdmin.SDK.Web.UI.Label = New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelPriority = label
        label.SkinID = "Label"
        label.ApplyStyleSheetSkin(Me.Page)
        label.ID = "LabelPriority"
        label.Text = "Priority:"
        label.EnableViewState = False
        Return label
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlDropDownListPriority() As Global.TCAdmin.SDK.Web.UI.DropDownList
        Dim list As Global.TCAdmin.SDK.Web.UI.DropDownList = New Global.TCAdmin.SDK.Web.UI.DropDownList()
        Me.DropDownListPriority = list
        list.SkinID = "DropDownList"
        list.ApplyStyleSheetSkin(Me.Page)
        list.ID = "DropDownListPriority"
        list.EnumAssembly = "TCAdmin.Support.SDK"
        list.EnumType = "TCAdmin.Support.SDK.Resources.Objects.SupportTicketPriority"
        Return list
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelPriorityDisplay() As Global.TCAdmin.SDK.Web.UI.Label
        Dim label As Global.TCAdmin.SDK.Web.UI.Label = New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelPriorityDisplay = label
        label.SkinID = "Label"
        label.ApplyStyleSheetSkin(Me.Page)
        label.ID = "LabelPriorityDisplay"
        label.Visible = False
        label.EnumAssembly = "TCAdmin.Support.SDK"
        label.EnumType = "TCAdmin.Support.SDK.Resources.Objects.SupportTicketPriority"
        Return label
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelStatus() As Global.TCAdmin.SDK.Web.UI.Label
        Dim label As Global.TCAdmin.SDK.Web.UI.Label = New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelStatus = label
        label.SkinID = "Label"
        label.ApplyStyleSheetSkin(Me.Page)
        label.ID = "LabelStatus"
        label.Text = "Status:"
        label.EnableViewState = False
        Return label
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control4() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim cell As System.Web.UI.HtmlControls.HtmlTableCell = New System.Web.UI.HtmlControls.HtmlTableCell("td")
        CType(cell, System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldName")
        Dim parser As System.Web.UI.IParserAccessor = cell
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        "))
        Dim label As Global.TCAdmin.SDK.Web.UI.Label = Me.__BuildControlLabelStatus()
        parser.AddParsedSubObject(label)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                    "))
        Return cell
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelStatusDisplay() As Global.TCAdmin.SDK.Web.UI.Label
        Dim label As Global.TCAdmin.SDK.Web.UI.Label = New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelStatusDisplay = label
        label.SkinID = "Label"
        label.ApplyStyleSheetSkin(Me.Page)
        label.ID = "LabelStatusDisplay"
        label.EnumAssembly = "TCAdmin.Support.SDK"
        label.EnumType = "TCAdmin.Support.SDK.Resources.Objects.SupportTicketStatus"
        Return label
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control5() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim cell As System.Web.UI.HtmlControls.HtmlTableCell = New System.Web.UI.HtmlControls.HtmlTableCell("td")
        CType(cell, System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldValue")
        Dim parser As System.Web.UI.IParserAccessor = cell
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        "))
        Dim label As Global.TCAdmin.SDK.Web.UI.Label = Me.__BuildControlLabelStatusDisplay()
        parser.AddParsedSubObject(label)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                    "))
        Return cell
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control3(ByVal __ctrl As System.Web.UI.HtmlControls.HtmlTableCellCollection)
        Dim nameCell As System.Web.UI.HtmlControls.HtmlTableCell = Me.__BuildControl__control4()
        __ctrl.Add(nameCell)
        Dim valueCell As System.Web.UI.HtmlControls.HtmlTableCell = Me.__BuildControl__control5()
        __ctrl.Add(valueCell)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTRStatus() As System.Web.UI.HtmlControls.HtmlTableRow
        Dim row As System.Web.UI.HtmlControls.HtmlTableRow = New System.Web.UI.HtmlControls.HtmlTableRow()
        Me.TRStatus = row
        row.ID = "TRStatus"
        Me.__BuildControl__control3(row.Cells)
        Return row
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelRelatedService() As Global.TCAdmin.SDK.Web.UI.Label
        Dim label As Global.TCAdmin.SDK.Web.UI.Label = New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelRelatedService = label
        label.SkinID = "Label"
        label.ApplyStyleSheetSkin(Me.Page)
        label.ID = "LabelRelatedService"
        label.Text = "Related Service:"
        label.EnableViewState = False
        Return label
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlDropDownListRelatedService() As Global.TCAdmin.SDK.Web.UI.DropDownList
        Dim list As Global.TCAdmin.SDK.Web.UI.DropDownList = New Global.TCAdmin.SDK.Web.UI.DropDownList()
        Me.DropDownListRelatedService = list
        list.SkinID = "DropDownList"
        list.ApplyStyleSheetSkin(Me.Page)
        list.ID = "DropDownListRelatedService"
        list.DataTextField = "Name"
        list.DataValueField = "UniqueId"
        Return list
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelRelatedServiceDisplay() As Global.TCAdmin.SDK.Web.UI.Label
        Dim label As Global.TCAdmin.SDK.Web.UI.Label = New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelRelatedServiceDisplay = label
        label.SkinID = "Label"
        label.ApplyStyleSheetSkin(Me.Page)
        label.ID = "LabelRelatedServiceDisplay"
        label.Visible = False
        Return label
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelSubject() As Global.TCAdmin.SDK.Web.UI.Label
        Dim label As Global.TCAdmin.SDK.Web.UI.Label = New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelSubject = label
        label.SkinID = "Label"
        label.ApplyStyleSheetSkin(Me.Page)
        label.ID = "LabelSubject"
        label.Text = "Subject:"
        label.EnableViewState = False
        Return label
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTextBoxSubject() As Global.TCAdmin.SDK.Web.UI.TextBox
        Dim textBox As Global.TCAdmin.SDK.Web.UI.TextBox = New Global.TCAdmin.SDK.Web.UI.TextBox()
        Me.TextBoxSubject = textBox
        textBox.SkinID = "TextBox"
        textBox.ApplyStyleSheetSkin(Me.Page)
        textBox.ID = "TextBoxSubject"
        Return textBox
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRequiredFieldValidatorSubject() As Global.TCAdmin.SDK.Web.UI.RequiredFieldValidator
        Dim validator As Global.TCAdmin.SDK.Web.UI.RequiredFieldValidator = New Global.TCAdmin.SDK.Web.UI.RequiredFieldValidator()
        Me.RequiredFieldValidatorSubject = validator
        validator.ApplyStyleSheetSkin(Me.Page)
        validator.ID = "RequiredFieldValidatorSubject"
        validator.Display = System.Web.UI.WebControls.ValidatorDisplay.Dynamic
        validator.ControlToValidate = "TextBoxSubject"
        validator.ValidationGroup = "NewTicket"
        validator.ErrorMessage = "The subject is required."
        validator.SetFocusOnError = True
        Return validator
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelSubjectDisplay() As Global.TCAdmin.SDK.Web.UI.Label
        Dim label As Global.TCAdmin.SDK.Web.UI.Label = New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelSubjectDisplay = label
        label.SkinID = "Label"
        label.ApplyStyleSheetSkin(Me.Page)
        label.ID = "LabelSubjectDisplay"
        label.Visible = False
        Return label
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelMessage() As Global.TCAdmin.SDK.Web.UI.Label
        Dim label As Global.TCAdmin.SDK.Web.UI.Label = New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelMessage = label
        label.SkinID = "Label"
        label.ApplyStyleSheetSkin(Me.Page)
        label.ID = "LabelMessage"
        label.Text = "Message:"
        label.EnableViewState = False
        Return label
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control7() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim cell As System.Web.UI.HtmlControls.HtmlTableCell = New System.Web.UI.HtmlControls.HtmlTableCell("td")
        CType(cell, System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldName Top")
        Dim parser As System.Web.UI.IParserAccessor = cell
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        "))
        Dim label As Global.TCAdmin.SDK.Web.UI.Label = Me.__BuildControlLabelMessage()
        parser.AddParsedSubObject(label)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                    "))
        Return cell
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTextBoxMessage() As Global.TCAdmin.SDK.Web.UI.TextBox
        Dim textBox As Global.TCAdmin.SDK.Web.UI.TextBox = New Global.TCAdmin.SDK.Web.UI.TextBox()
        Me.TextBoxMessage = textBox
        textBox.SkinID = "TextAreaLargeText"
        textBox.ApplyStyleSheetSkin(Me.Page)
        textBox.ID = "TextBoxMessage"
        textBox.TextMode = System.Web.UI.WebControls.TextBoxMode.MultiLine
        Return textBox
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRequiredFieldValidatorMessage() As Global.TCAdmin.SDK.Web.UI.RequiredFieldValidator
        Dim validator As Global.TCAdmin.SDK.Web.UI.RequiredFieldValidator = New Global.TCAdmin.SDK.Web.UI.RequiredFieldValidator()
        Me.RequiredFieldValidatorMessage = validator
        validator.ApplyStyleSheetSkin(Me.Page)
        validator.ID = "RequiredFieldValidatorMessage"
        validator.Display = System.Web.UI.WebControls.ValidatorDisplay.Dynamic
        validator.ControlToValidate = "TextBoxMessage"
        validator.ValidationGroup = "NewTicket"
        validator.ErrorMessage = "The message is required."
        validator.SetFocusOnError = True
        Return validator
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control8() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim cell As System.Web.UI.HtmlControls.HtmlTableCell = New System.Web.UI.HtmlControls.HtmlTableCell("td")
        CType(cell, System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldValue")
        Dim parser As System.Web.UI.IParserAccessor = cell
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        <div class=""TextAreaLargeWrapper"">" & vbCrLf & "                        "))
        Dim textBox As Global.TCAdmin.SDK.Web.UI.TextBox = Me.__BuildControlTextBoxMessage()
        parser.AddParsedSubObject(textBox)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        <div class=""Validator"">"))
        Dim validator As Global.TCAdmin.SDK.Web.UI.RequiredFieldValidator = Me.__BuildControlRequiredFieldValidatorMessage()
        parser.AddParsedSubObject(validator)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        </div></div>" & vbCrLf & "                    "))
        Return cell
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control6(ByVal __ctrl As System.Web.UI.HtmlControls.HtmlTableCellCollection)
        Dim nameCell As System.Web.UI.HtmlControls.HtmlTableCell = Me.__BuildControl__control7()
        __ctrl.Add(nameCell)
        Dim valueCell As System.Web.UI.HtmlControls.HtmlTableCell = Me.__BuildControl__control8()
        __ctrl.Add(valueCell)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTRMessage() As System.Web.UI.HtmlControls.HtmlTableRow
        Dim row As System.Web.UI.HtmlControls.HtmlTableRow = New System.Web.UI.HtmlControls.HtmlTableRow()
        Me.TRMessage = row
        row.ID = "TRMessage"
        Me.__BuildControl__control6(row.Cells)
        Return row
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelAttachment() As Global.TCAdmin.SDK.Web.UI.Label
        Dim label As Global.TCAdmin.SDK.Web.UI.Label = New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelAttachment = label
        label.SkinID = "Label"
        label.ApplyStyleSheetSkin(Me.Page)
        label.ID = "LabelAttachment"
        label.Text = "Attachment:"
        label.EnableViewState = False
        Return label
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control10() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim cell As System.Web.UI.HtmlControls.HtmlTableCell = New System.Web.UI.HtmlControls.HtmlTableCell("td")
        CType(cell, System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldName")
        Dim parser As System.Web.UI.IParserAccessor = cell
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        "))
        Dim label As Global.TCAdmin.SDK.Web.UI.Label = Me.__BuildControlLabelAttachment()
        parser.AddParsedSubObject(label)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                    "))
        Return cell
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlFileUploadAttachment() As System.Web.UI.WebControls.FileUpload
        Dim upload As System.Web.UI.WebControls.FileUpload = New System.Web.UI.WebControls.FileUpload()
        Me.FileUploadAttachment = upload
        upload.ApplyStyleSheetSkin(Me.Page)
        upload.ID = "FileUploadAttachment"
        Return upload
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelAttachmentLimits() As Global.TCAdmin.SDK.Web.UI.Label
        Dim label As Global.TCAdmin.SDK.Web.UI.Label = New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelAttachmentLimits = label
        label.SkinID = "ErrorLabel"
        label.ApplyStyleSheetSkin(Me.Page)
        label.ID = "LabelAttachmentLimits"
        Return label
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control11() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim cell As System.Web.UI.HtmlControls.HtmlTableCell = New System.Web.UI.HtmlControls.HtmlTableCell("td")
        CType(cell, System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldValue")
        Dim parser As System.Web.UI.IParserAccessor = cell
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        "))
        Dim upload As System.Web.UI.WebControls.FileUpload = Me.__BuildControlFileUploadAttachment()
        parser.AddParsedSubObject(upload)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl("&nbsp;"))
        Dim label As Global.TCAdmin.SDK.Web.UI.Label = Me.__BuildControlLabelAttachmentLimits()
        parser.AddParsedSubObject(label)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                    "))
        Return cell
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control9(ByVal __ctrl As System.Web.UI.HtmlControls.HtmlTableCellCollection)
        Dim nameCell As System.Web.UI.HtmlControls.HtmlTableCell = Me.__BuildControl__control10()
        __ctrl.Add(nameCell)
        Dim valueCell As System.Web.UI.HtmlControls.HtmlTableCell = Me.__BuildControl__control11()
        __ctrl.Add(valueCell)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTRAttachment() As System.Web.UI.HtmlControls.HtmlTableRow
        Dim row As System.Web.UI.HtmlControls.HtmlTableRow = New System.Web.UI.HtmlControls.HtmlTableRow()
        Me.TRAttachment = row
        row.ID = "TRAttachment"
        Me.__BuildControl__control9(row.Cells)
        Return row
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control13() As Global.TCAdmin.SDK.Web.UI.Label
        Dim label As Global.TCAdmin.SDK.Web.UI.Label = New Global.TCAdmin.SDK.Web.UI.Label()
        label.TemplateControl = Me
        label.SkinID = "Label"
        label.ApplyStyleSheetSkin(Me.Page)
        label.ID = "LabelTicketHistory"
        AddHandler label.DataBinding, AddressOf Me.__DataBinding__control13
        Return label
    End Function

    Public Sub __DataBinding__control13(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim label As Global.TCAdmin.SDK.Web.UI.Label = CType(sender, Global.TCAdmin.SDK.Web.UI.Label)
        Dim container As System.Web.UI.WebControls.RepeaterItem = CType(label.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        label.Text = System.Convert.ToString(Message_TicketHistory, System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control12(ByVal __ctrl As System.Web.UI.Control)
        Dim parser As System.Web.UI.IParserAccessor = __ctrl
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(263, 257, True))
        Dim label As Global.TCAdmin.SDK.Web.UI.Label = Me.__BuildControl__control13()
        parser.AddParsedSubObject(label)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                        </tr>" & vbCrLf & "                "))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control15() As Global.TCAdmin.SDK.Web.UI.Label
        Dim label As Global.TCAdmin.SDK.Web.UI.Label = New Global.TCAdmin.SDK.Web.UI.Label()
        label.TemplateControl = Me
        label.SkinID = "Label"
        label.ApplyStyleSheetSkin(Me.Page)
        label.ID = "LabelReplyUser"
        AddHandler label.DataBinding, AddressOf Me.__DataBinding__control15
        Return label
    End Function

    Public Sub __DataBinding__control15(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim label As Global.TCAdmin.SDK.Web.UI.Label = CType(sender, Global.TCAdmin.SDK.Web.UI.Label)
        Dim container As System.Web.UI.WebControls.RepeaterItem = CType(label.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        label.Text = System.Convert.ToString(GetDisplayName(CType(System.Web.UI.DataBinder.Eval(container, "DataItem"), Global.TCAdmin.Support.SDK.Objects.SupportTicketReply)), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control16() As Global.TCAdmin.SDK.Web.UI.Label
        Dim label As Global.TCAdmin.SDK.Web.UI.Label = New Global.TCAdmin.SDK.Web.UI.Label()
        label.TemplateControl = Me
        label.SkinID = "Label"
        label.ApplyStyleSheetSkin(Me.Page)
        label.ID = "LabelReplyDate"
        AddHandler label.DataBinding, AddressOf Me.__DataBinding__control16
        Return label
    End Function

    Public Sub __DataBinding__control16(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim label As Global.TCAdmin.SDK.Web.UI.Label = CType(sender, Global.TCAdmin.SDK.Web.UI.Label)
        Dim container As System.Web.UI.WebControls.RepeaterItem = CType(label.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        label.Text = System.Convert.ToString(System.Web.UI.DataBinder.Eval(container, "DataItem.CreatedOn"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control17() As System.Web.UI.DataBoundLiteralControl
        Dim literal As System.Web.UI.DataBoundLiteralControl = New System.Web.UI.DataBoundLiteralControl(2, 1)
        literal.TemplateControl = Me
        literal.SetStaticString(0, vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                    <tr class=""")
        literal.SetStaticString(1, """>" & vbCrLf & "                        <td colspan=""2"">" & vbCrLf & "                            <div class=""TextAreaLargeWrapper""><pre style=""white-space: pre-wrap;"">")
        AddHandler literal.DataBinding, AddressOf Me.__DataBind__control17
        Return literal
    End Function

    Public Sub __DataBind__control17(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim literal As System.Web.UI.DataBoundLiteralControl = CType(sender, System.Web.UI.DataBoundLiteralControl)
        Dim container As System.Web.UI.WebControls.RepeaterItem = CType(literal.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        literal.SetDataBoundString(0, System.Convert.ToString(IIf(CBool(System.Web.UI.DataBinder.Eval(container, "DataItem.IsAdminReply")), "TCAdmin_GridHoverRow", "TCAdmin_GridRow"), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control18() As Global.TCAdmin.SDK.Web.UI.Label
        Dim label As Global.TCAdmin.SDK.Web.UI.Label = New Global.TCAdmin.SDK.Web.UI.Label()
        label.TemplateControl = Me
        label.SkinID = "Label"
        label.ApplyStyleSheetSkin(Me.Page)
        label.ID = "LabelReplyMessage"
        label.EnableViewState = True
        AddHandler label.DataBinding, AddressOf Me.__DataBinding__control18
        Return label
    End Function

    Public Sub __DataBinding__control18(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim label As Global.TCAdmin.SDK.Web.UI.Label = CType(sender, Global.TCAdmin.SDK.Web.UI.Label)
        Dim container As System.Web.UI.WebControls.RepeaterItem = CType(label.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        label.Text = System.Web.HttpUtility.HtmlEncode(System.Convert.ToString(System.Web.UI.DataBinder.Eval(container, "DataItem.Message"), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control22() As Global.TCAdmin.SDK.Web.UI.Image
        Dim image As Global.TCAdmin.SDK.Web.UI.Image = New Global.TCAdmin.SDK.Web.UI.Image()
        image.ApplyStyleSheetSkin(Me.Page)
        image.ID = "ImageIcon"
        AddHandler image.DataBinding, AddressOf Me.__DataBinding__control22
        Return image
    End Function

    Public Sub __DataBinding__control22(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim image As Global.TCAdmin.SDK.Web.UI.Image = CType(sender, Global.TCAdmin.SDK.Web.UI.Image)
        Dim container As System.Web.UI.WebControls.RepeaterItem = CType(image.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        image.ImageUrl = System.Convert.ToString(GetFileIcon(CStr(System.Web.UI.DataBinder.Eval(container, "DataItem.FileName"))), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control23() As Global.TCAdmin.SDK.Web.UI.Label
        Dim label As Global.TCAdmin.SDK.Web.UI.Label = New Global.TCAdmin.SDK.Web.UI.Label()
        label.SkinID = "Label"
        label.ApplyStyleSheetSkin(Me.Page)
        label.ID = "LabelAttachment"
        AddHandler label.DataBinding, AddressOf Me.__DataBinding__control23
        Return label
    End Function

    Public Sub __DataBinding__control23(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim label As Global.TCAdmin.SDK.Web.UI.Label = CType(sender, Global.TCAdmin.SDK.Web.UI.Label)
        Dim container As System.Web.UI.WebControls.RepeaterItem = CType(label.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        label.Text = System.Web.HttpUtility.HtmlEncode(System.Convert.ToString(System.Web.UI.DataBinder.Eval(container, "DataItem.FileName"), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control21() As Global.TCAdmin.SDK.Web.UI.HyperLink
        Dim link As Global.TCAdmin.SDK.Web.UI.HyperLink = New Global.TCAdmin.SDK.Web.UI.HyperLink()
        link.TemplateControl = Me
        link.SkinID = "HyperLink"
        link.ApplyStyleSheetSkin(Me.Page)
        link.ID = "HyperLinkDownloadAttachment"
        Dim icon As Global.TCAdmin.SDK.Web.UI.Image = Me.__BuildControl__control22()
        Dim parser As System.Web.UI.IParserAccessor = link
        parser.AddParsedSubObject(icon)
        Dim label As Global.TCAdmin.SDK.Web.UI.Label = Me.__BuildControl__control23()
        parser.AddParsedSubObject(label)
        AddHandler link.DataBinding, AddressOf Me.__DataBinding__control21
        Return link
    End Function

    Public Sub __DataBinding__control21(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim link As Global.TCAdmin.SDK.Web.UI.HyperLink = CType(sender, Global.TCAdmin.SDK.Web.UI.HyperLink)
        Dim container As System.Web.UI.WebControls.RepeaterItem = CType(link.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        link.NavigateUrl = System.Convert.ToString(String.Format("~/Interface/Support/DownloadMyAttachment.ashx?ticketid={1}&replyid={2}&attachid={3}&http-compress=false", System.Web.UI.DataBinder.Eval(container, "DataItem.UserId"), System.Web.UI.DataBinder.Eval(container, "DataItem.TicketId"), System.Web.UI.DataBinder.Eval(container, "DataItem.ReplyId"), System.Web.UI.DataBinder.Eval(container, "DataItem.AttachId")), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control20(ByVal __ctrl As System.Web.UI.Control)
        Dim parser As System.Web.UI.IParserAccessor = __ctrl
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                    <div class=""TCAdmin_Attachment"">"))
        Dim link As Global.TCAdmin.SDK.Web.UI.HyperLink = Me.__BuildControl__control21()
        parser.AddParsedSubObject(link)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl("</div>" & vbCrLf & "                                "))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control19() As System.Web.UI.WebControls.Repeater
        Dim repeater As System.Web.UI.WebControls.Repeater = New System.Web.UI.WebControls.Repeater()
        repeater.TemplateControl = Me
        repeater.ItemTemplate = New System.Web.UI.CompiledTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control20))
        repeater.ID = "RepeaterAttachments"
        AddHandler repeater.DataBinding, AddressOf Me.__DataBinding__control19
        Return repeater
    End Function

    Public Sub __DataBinding__control19(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim repeater As System.Web.UI.WebControls.Repeater = CType(sender, System.Web.UI.WebControls.Repeater)
        Dim container As System.Web.UI.WebControls.RepeaterItem = CType(repeater.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        repeater.DataSource = System.Web.UI.DataBinder.Eval(container, "DataItem.Attachments")
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control14(ByVal __ctrl As System.Web.UI.Control)
        Dim parser As System.Web.UI.IParserAccessor = __ctrl
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                    <tr class=""TCAdmin_GridHeaderSubHeader"">" & vbCrLf & "                        <td>" & vbCrLf & "                            "))
        Dim userLabel As Global.TCAdmin.SDK.Web.UI.Label = Me.__BuildControl__control15()
        parser.AddParsedSubObject(userLabel)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                        <td align=""right"">" & vbCrLf & "                            "))
        Dim dateLabel As Global.TCAdmin.SDK.Web.UI.Label = Me.__BuildControl__control16()
        parser.AddParsedSubObject(dateLabel)
        Dim rowLiteral As System.Web.UI.DataBoundLiteralControl = Me.__BuildControl__control17()
        parser.AddParsedSubObject(rowLiteral)
        Dim messageLabel As Global.TCAdmin.SDK.Web.UI.Label = Me.__BuildControl__control18()
        parser.AddParsedSubObject(messageLabel)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl("</pre></div>" & vbCrLf & "                            "))
        Dim attachments As System.Web.UI.WebControls.Repeater = Me.__BuildControl__control19()
        parser.AddParsedSubObject(attachments)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                "))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control25() As Global.TCAdmin.SDK.Web.UI.Label
        Dim label As Global.TCAdmin.SDK.Web.UI.Label = New Global.TCAdmin.SDK.Web.UI.Label()
        label.TemplateControl = Me
        label.SkinID = "Label"
        label.ApplyStyleSheetSkin(Me.Page)
        label.ID = "LabelReplyUser"
        AddHandler label.DataBinding, AddressOf Me.__DataBinding__control25
        Return label
    End Function

    Public Sub __DataBinding__control25(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim label As Global.TCAdmin.SDK.Web.UI.Label = CType(sender, Global.TCAdmin.SDK.Web.UI.Label)
        Dim container As System.Web.UI.WebControls.RepeaterItem = CType(label.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        label.Text = System.Convert.ToString(GetDisplayName(CType(System.Web.UI.DataBinder.Eval(container, "DataItem"), Global.TCAdmin.Support.SDK.Objects.SupportTicketReply)), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control26() As Global.TCAdmin.SDK.Web.UI.Label
        Dim label As Global.TCAdmin.SDK.Web.UI.Label = New Global.TCAdmin.SDK.Web.UI.Label()
        label.TemplateControl = Me
        label.SkinID = "Label"
        label.ApplyStyleSheetSkin(Me.Page)
        label.ID = "LabelReplyDate"
        AddHandler label.DataBinding, AddressOf Me.__DataBinding__control26
        Return label
    End Function

    Public Sub __DataBinding__control26(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim label As Global.TCAdmin.SDK.Web.UI.Label = CType(sender, Global.TCAdmin.SDK.Web.UI.Label)
        Dim container As System.Web.UI.WebControls.RepeaterItem = CType(label.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        label.Text = System.Convert.ToString(System.Web.UI.DataBinder.Eval(container, "DataItem.CreatedOn"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control27() As System.Web.UI.DataBoundLiteralControl
        Dim literal As System.Web.UI.DataBoundLiteralControl = New System.Web.UI.DataBoundLiteralControl(2, 1)
        literal.TemplateControl = Me
        literal.SetStaticString(0, vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                    <tr class=""")
        literal.SetStaticString(1, """>" & vbCrLf & "                        <td colspan=""2"">" & vbCrLf & "                            <div class=""TextAreaLargeWrapper""><pre style=""white-space: pre-wrap;"">")
        AddHandler literal.DataBinding, AddressOf Me.__DataBind__control27
        Return literal
    End Function

    Public Sub __DataBind__control27(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim literal As System.Web.UI.DataBoundLiteralControl = CType(sender, System.Web.UI.DataBoundLiteralControl)
        Dim container As System.Web.UI.WebControls.RepeaterItem = CType(literal.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        literal.SetDataBoundString(0, System.Convert.ToString(IIf(CBool(System.Web.UI.DataBinder.Eval(container, "DataItem.IsAdminReply")), "TCAdmin_GridHoverRow", "TCAdmin_GridAlternatingRow"), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control28() As Global.TCAdmin.SDK.Web.UI.Label
        Dim label As Global.TCAdmin.SDK.Web.UI.Label = New Global.TCAdmin.SDK.Web.UI.Label()
        label.TemplateControl = Me
        label.SkinID = "Label"
        label.ApplyStyleSheetSkin(Me.Page)
        label.ID = "LabelReplyMessage"
        label.EnableViewState = True
        AddHandler label.DataBinding, AddressOf Me.__DataBinding__control28
        Return label
    End Function

    Public Sub __DataBinding__control28(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim label As Global.TCAdmin.SDK.Web.UI.Label = CType(sender, Global.TCAdmin.SDK.Web.UI.Label)
        Dim container As System.Web.UI.WebControls.RepeaterItem = CType(label.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        label.Text = System.Web.HttpUtility.HtmlEncode(System.Convert.ToString(System.Web.UI.DataBinder.Eval(container, "DataItem.Message"), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control32() As Global.TCAdmin.SDK.Web.UI.Image
        Dim image As Global.TCAdmin.SDK.Web.UI.Image = New Global.TCAdmin.SDK.Web.UI.Image()
        image.ApplyStyleSheetSkin(Me.Page)
        image.ID = "ImageIcon"
        AddHandler image.DataBinding, AddressOf Me.__DataBinding__control32
        Return image
    End Function

    Public Sub __DataBinding__control32(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim image As Global.TCAdmin.SDK.Web.UI.Image = CType(sender, Global.TCAdmin.SDK.Web.UI.Image)
        Dim container As System.Web.UI.WebControls.RepeaterItem = CType(image.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        image.ImageUrl = System.Convert.ToString(GetFileIcon(CStr(System.Web.UI.DataBinder.Eval(container, "DataItem.FileName"))), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control33() As Global.TCAdmin.SDK.Web.UI.Label
        Dim label As Global.TCAdmin.SDK.Web.UI.Label = New Global.TCAdmin.SDK.Web.UI.Label()
        label.SkinID = "Label"
        label.ApplyStyleSheetSkin(Me.Page)
        label.ID = "LabelAttachment"
        AddHandler label.DataBinding, AddressOf Me.__DataBinding__control33
        Return label
    End Function

    Public Sub __DataBinding__control33(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim label As Global.TCAdmin.SDK.Web.UI.Label = CType(sender, Global.TCAdmin.SDK.Web.UI.Label)
        Dim container As System.Web.UI.WebControls.RepeaterItem = CType(label.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        label.Text = System.Web.HttpUtility.HtmlEncode(System.Convert.ToString(System.Web.UI.DataBinder.Eval(container, "DataItem.FileName"), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control31() As Global.TCAdmin.SDK.Web.UI.HyperLink
        Dim link As Global.TCAdmin.SDK.Web.UI.HyperLink = New Global.TCAdmin.SDK.Web.UI.HyperLink()
        link.TemplateControl = Me
        link.SkinID = "HyperLink"
        link.ApplyStyleSheetSkin(Me.Page)
        link.ID = "HyperLinkDownloadAttachment"
        Dim icon As Global.TCAdmin.SDK.Web.UI.Image = Me.__BuildControl__control32()
        Dim parser As System.Web.UI.IParserAccessor = link
        parser.AddParsedSubObject(icon)
        Dim label As Global.TCAdmin.SDK.Web.UI.Label = Me.__BuildControl__control33()
        parser.AddParsedSubObject(label)
        AddHandler link.DataBinding, AddressOf Me.__DataBinding__control31
        Return link
    End Function

    Public Sub __DataBinding__control31(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim link As Global.TCAdmin.SDK.Web.UI.HyperLink = CType(sender, Global.TCAdmin.SDK.Web.UI.HyperLink)
        Dim container As System.Web.UI.WebControls.RepeaterItem = CType(link.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        link.NavigateUrl = System.Convert.ToString(String.Format("~/Interface/Support/DownloadMyAttachment.ashx?ticketid={1}&replyid={2}&attachid={3}&http-compress=false", System.Web.UI.DataBinder.Eval(container, "DataItem.UserId"), System.Web.UI.DataBinder.Eval(container, "DataItem.TicketId"), System.Web.UI.DataBinder.Eval(container, "DataItem.ReplyId"), System.Web.UI.DataBinder.Eval(container, "DataItem.AttachId")), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control30(ByVal __ctrl As System.Web.UI.Control)
        Dim parser As System.Web.UI.IParserAccessor = __ctrl
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                    <div class=""TCAdmin_Attachment"">"))
        Dim link As Global.TCAdmin.SDK.Web.UI.HyperLink = Me.__BuildControl__control31()
        parser.AddParsedSubObject(link)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl("</div>" & vbCrLf & "                                "))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control29() As System.Web.UI.WebControls.Repeater
        Dim repeater As System.Web.UI.WebControls.Repeater = New System.Web.UI.WebControls.Repeater()
        repeater.TemplateControl = Me
        repeater.ItemTemplate = New System.Web.UI.CompiledTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control30))
        repeater.ID = "RepeaterAttachments"
        AddHandler repeater.DataBinding, AddressOf Me.__DataBinding__control29
        Return repeater
    End Function

    Public Sub __DataBinding__control29(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim repeater As System.Web.UI.WebControls.Repeater = CType(sender, System.Web.UI.WebControls.Repeater)
        Dim container As System.Web.UI.WebControls.RepeaterItem = CType(repeater.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        repeater.DataSource = System.Web.UI.DataBinder.Eval(container, "DataItem.Attachments")
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control24(ByVal __ctrl As System.Web.UI.Control)
        Dim parser As System.Web.UI.IParserAccessor = __ctrl
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                    <tr class=""TCAdmin_GridHeaderSubHeader"">" & vbCrLf & "                        <td>" & vbCrLf & "                            "))
        Dim userLabel As Global.TCAdmin.SDK.Web.UI.Label = Me.__BuildControl__control25()
        parser.AddParsedSubObject(userLabel)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                        <td align=""right"">" & vbCrLf & "                            "))
        Dim dateLabel As Global.TCAdmin.SDK.Web.UI.Label = Me.__BuildControl__control26()
        parser.AddParsedSubObject(dateLabel)
        Dim rowLiteral As System.Web.UI.DataBoundLiteralControl = Me.__BuildControl__control27()
        parser.AddParsedSubObject(rowLiteral)
        Dim messageLabel As Global.TCAdmin.SDK.Web.UI.Label = Me.__BuildControl__control28()
        parser.AddParsedSubObject(messageLabel)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl("</pre></div>" & vbCrLf & "                            "))
        Dim attachments As System.Web.UI.WebControls.Repeater = Me.__BuildControl__control29()
        parser.AddParsedSubObject(attachments)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                "))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control34(ByVal __ctrl As System.Web.UI.Control)
        Dim parser As System.Web.UI.IParserAccessor = __ctrl
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                    </table>" & vbCrLf & "                "))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRepeaterTicketHistory() As System.Web.UI.WebControls.Repeater
        Dim repeater As System.Web.UI.WebControls.Repeater = New System.Web.UI.WebControls.Repeater()
        Me.RepeaterTicketHistory = repeater
        repeater.HeaderTemplate = New System.Web.UI.CompiledTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control12))
        repeater.ItemTemplate = New System.Web.UI.CompiledTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control14))
        repeater.AlternatingItemTemplate = New System.Web.UI.CompiledTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control24))
        repeater.FooterTemplate = New System.Web.UI.CompiledTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control34))
        repeater.ID = "RepeaterTicketHistory"
        repeater.Visible = False
        Return repeater
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPageViewSupportTicketDetails() As Global.Telerik.Web.UI.RadPageView
        Dim pageView As Global.Telerik.Web.UI.RadPageView = New Global.Telerik.Web.UI.RadPageView()
        Me.PageViewSupportTicketDetails = pageView
        pageView.SkinID = "RadPageView"
        pageView.ApplyStyleSheetSkin(Me.Page)
        pageView.ID = "PageViewSupportTicketDetails"
        pageView.Selected = True
        Dim parser As System.Web.UI.IParserAccessor = pageView
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(520, 311, True))
        Dim departmentLabel As Global.TCAdmin.SDK.Web.UI.Label = Me.__BuildControlLabelDepartment()
        parser.AddParsedSubObject(departmentLabel)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                    <td class=""FieldValue"">" & vbCrLf & "                        "))
        Dim departmentList As Global.TCAdmin.SDK.Web.UI.DropDownList = Me.__BuildControlDropDownListDepartment()
        parser.AddParsedSubObject(departmentList)
        Dim departmentDisplay As Global.TCAdmin.SDK.Web.UI.Label = Me.__BuildControlLabelDepartmentDisplay()
        parser.AddParsedSubObject(departmentDisplay)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "                <tr>" & vbCrLf & "                    <td class=""FieldName"">" & vbCrLf & "                        "))
        Dim priorityLabel As Global.TCAdmin.SDK.Web.UI.Label = Me.__BuildControlLabelPriority()
        parser.AddParsedSubObject(priorityLabel)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                    <td class=""FieldValue"">" & vbCrLf & "                        "))
        Dim priorityList As Global.TCAdmin.SDK.Web.UI.DropDownList = Me.__BuildControlDropDownListPriority()
        parser.AddParsedSubObject(priorityList)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        "))
        Dim priorityDisplay As Global.TCAdmin.SDK.Web.UI.Label = Me.__BuildControlLabelPriorityDisplay()
        parser.AddParsedSubObject(priorityDisplay)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "                "))
        Dim statusRow As System.Web.UI.HtmlControls.HtmlTableRow = Me.__BuildControlTRStatus()
        parser.AddParsedSubObject(statusRow)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                <tr>" & vbCrLf & "                    <td class=""FieldName"">" & vbCrLf & "                        "))
        Dim relatedServiceLabel As Global.TCAdmin.SDK.Web.UI.Label = Me.__BuildControlLabelRelatedService()
        parser.AddParsedSubObject(relatedServiceLabel)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                    <td class=""FieldValue"">" & vbCrLf & "                        "))
        Dim relatedServiceList As Global.TCAdmin.SDK.Web.UI.DropDownList = Me.__BuildControlDropDownListRelatedService()
        parser.AddParsedSubObject(relatedServiceList)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        "))
        Dim relatedServiceDisplay As Global.TCAdmin.SDK.Web.UI.Label = Me.__BuildControlLabelRelatedServiceDisplay()
        parser.AddParsedSubObject(relatedServiceDisplay)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "                <tr>" & vbCrLf & "                    <td class=""FieldName"">" & vbCrLf & "                        "))
        Dim subjectLabel As Global.TCAdmin.SDK.Web.UI.Label = Me.__BuildControlLabelSubject()
        parser.AddParsedSubObject(subjectLabel)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                    <td class=""FieldValue"">" & vbCrLf & "                        "))
        Dim subjectTextBox As Global.TCAdmin.SDK.Web.UI.TextBox = Me.__BuildControlTextBoxSubject()
        parser.AddParsedSubObject(subjectTextBox)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        <div class=""Validator"">"))
        Dim subjectValidator As Global.TCAdmin.SDK.Web.UI.RequiredFieldValidator = Me.__BuildControlRequiredFieldValidatorSubject()
        parser.AddParsedSubObject(subjectValidator)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl("</div>" & vbCrLf & "                        "))
        Dim subjectDisplay As Global.TCAdmin.SDK.Web.UI.Label = Me.__BuildControlLabelSubjectDisplay()
        parser.AddParsedSubObject(subjectDisplay)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "                "))
        Dim messageRow As System.Web.UI.HtmlControls.HtmlTableRow = Me.__BuildControlTRMessage()
        parser.AddParsedSubObject(messageRow)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                "))
        Dim attachmentRow As System.Web.UI.HtmlControls.HtmlTableRow = Me.__BuildControlTRAttachment()
        parser.AddParsedSubObject(attachmentRow)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(831, 293, True))
        Dim historyRepeater As System.Web.UI.WebControls.Repeater = Me.__BuildControlRepeaterTicketHistory()
        parser.AddParsedSubObject(historyRepeater)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "            </table>" & vbCrLf & "        "))
        Return pageView
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadMultiPageSupportTicketDetails() As Global.Telerik.Web.UI.RadMultiPage
        Dim multiPage As Global.Telerik.Web.UI.RadMultiPage = New Global.Telerik.Web.UI.RadMultiPage()
        Me.RadMultiPageSupportTicketDetails = multiPage
        multiPage.SkinID = "RadMultiPage"
        multiPage.ApplyStyleSheetSkin(Me.Page)
        multiPage.ID = "RadMultiPageSupportTicketDetails"
        multiPage.SelectedIndex = 0
        Dim parser As System.Web.UI.IParserAccessor = multiPage
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        "))
        Dim pageView As Global.Telerik.Web.UI.RadPageView = Me.__BuildControlPageViewSupportTicketDetails()
        parser.AddParsedSubObject(pageView)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    "))
        Return multiPage
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPanelContainer() As Global.TCAdmin.SDK.Web.UI.Panel
        Dim panel As Global.TCAdmin.SDK.Web.UI.Panel = New Global.TCAdmin.SDK.Web.UI.Panel()
        Me.PanelContainer = panel
        panel.SkinID = "Panel"
        panel.ApplyStyleSheetSkin(Me.Page)
        panel.ID = "PanelContainer"
        panel.IsHeaderContainer = True
        Dim parser As System.Web.UI.IParserAccessor = panel
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "<div>" & vbCrLf & "    "))
        Dim tabStrip As Global.Telerik.Web.UI.RadTabStrip = Me.__BuildControlRadTabStripSupportTicketDetails()
        parser.AddParsedSubObject(tabStrip)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    "))
        Dim toolBar As interface_base_usercontrols_tabtoolbar_ascx = Me.__BuildControlTabToolBar1()
        parser.AddParsedSubObject(toolBar)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "</div>" & vbCrLf & "<div style=""display:block;"">" & vbCrLf))
        Dim multiPage As Global.Telerik.Web.UI.RadMultiPage = Me.__BuildControlRadMultiPageSupportTicketDetails()
        parser.AddParsedSubObject(multiPage)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "</div>" & vbCrLf))
        Return panel
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadScriptBlock1() As Global.Telerik.Web.UI.RadScriptBlock
        Dim scriptBlock As Global.Telerik.Web.UI.RadScriptBlock = New Global.Telerik.Web.UI.RadScriptBlock()
        Me.RadScriptBlock1 = scriptBlock
        scriptBlock.ID = "RadScriptBlock1"
        scriptBlock.SetRenderMethodDelegate(New System.Web.UI.RenderMethod(AddressOf Me.__RenderRadScriptBlock1))
        Return scriptBlock
    End Function

    Private Sub __RenderRadScriptBlock1(ByVal __w As System.Web.UI.HtmlTextWriter, ByVal parameterContainer As System.Web.UI.Control)
        __w.Write(vbCrLf & "<script type=""text/javascript"">" & vbCrLf & "function ")
        __w.Write(Me.ClientID)
        __w.Write("AjaxRequestStart(sender, args){" & vbCrLf & "        if($get(""")
        __w.Write(FileUploadAttachment.ClientID)
        __w.Write(""") && $get(""")
        __w.Write(FileUploadAttachment.ClientID)
        __w.Write(""").value){" & vbCrLf & "            args.set_enableAjax(false);" & vbCrLf & "        }" & vbCrLf & "}" & vbCrLf & "</script>" & vbCrLf)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControlTree(ByVal __ctrl As interface_support_usercontrols_mysupportticketdetails_ascx)
        Dim ajaxProxy As Global.Telerik.Web.UI.RadAjaxManagerProxy = Me.__BuildControlRadAjaxManager1()
        Dim parser As System.Web.UI.IParserAccessor = __ctrl
        parser.AddParsedSubObject(ajaxProxy)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf))
        Dim panel As Global.TCAdmin.SDK.Web.UI.Panel = Me.__BuildControlPanelContainer()
        parser.AddParsedSubObject(panel)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf))
        Dim scriptBlock As Global.Telerik.Web.UI.RadScriptBlock = Me.__BuildControlRadScriptBlock1()
        parser.AddParsedSubObject(scriptBlock)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize()
        Me.SetStringResourcePointer(__stringResource, 0)
        Me.__BuildControlTree(Me)
    End Sub
End Class
End Namespace
