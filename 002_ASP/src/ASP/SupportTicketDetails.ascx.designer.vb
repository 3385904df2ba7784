Option Strict On
Option Explicit On

Imports System.Globalization
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls

Namespace ASP

    <System.Runtime.CompilerServices.CompilerGlobalScope()>
    Public Class interface_support_usercontrols_supportticketdetails_ascx
        Inherits Global.Web.Support.SupportTicketDetails

        Private Shared __initialized As Boolean
        Private Shared __stringResource As Object

        <DebuggerNonUserCode()>
        Public Sub New()
            MyBase.New()
            Me.AppRelativeVirtualPath = "~/Interface/Support/UserControls/SupportTicketDetails.ascx"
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

        '''<summary>
        '''ApplicationInstance property.
        '''</summary>
        '''<remarks>
        '''Auto-generated property.
        '''</remarks>
        Protected ReadOnly Property ApplicationInstance() As Global.ASP.global_asax
            Get
                Return CType(Me.Context.ApplicationInstance, Global.ASP.global_asax)
            End Get
        End Property

        Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
            Get
                Return False
            End Get
        End Property

        <DebuggerNonUserCode()>
        Private Function __BuildControlRadAjaxManager1() As Telerik.Web.UI.RadAjaxManagerProxy
            Dim ctrl As New Telerik.Web.UI.RadAjaxManagerProxy()
            RadAjaxManager1 = ctrl
            ctrl.ID = "RadAjaxManager1"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlTabSupportTicketDetails() As Telerik.Web.UI.RadTab
            Dim ctrl As New Telerik.Web.UI.RadTab()
            TabSupportTicketDetails = ctrl
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.Text = "Ticket Details"
            ctrl.PageViewID = "PageViewSupportTicketDetails"
            CType(ctrl, IAttributeAccessor).SetAttribute("ID", "TabSupportTicketDetails")
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlTabSupportTicketNotes() As Telerik.Web.UI.RadTab
            Dim ctrl As New Telerik.Web.UI.RadTab()
            TabSupportTicketNotes = ctrl
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.Text = "Private Notes"
            ctrl.PageViewID = "PageViewSupportTicketNotes"
            CType(ctrl, IAttributeAccessor).SetAttribute("ID", "TabSupportTicketNotes")
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlTabSupportTicketOptions() As Telerik.Web.UI.RadTab
            Dim ctrl As New Telerik.Web.UI.RadTab()
            TabSupportTicketOptions = ctrl
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.Text = "Options"
            ctrl.PageViewID = "PageViewSupportTicketOptions"
            CType(ctrl, IAttributeAccessor).SetAttribute("ID", "TabSupportTicketOptions")
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control2(__ctrl As Telerik.Web.UI.RadTabCollection)
            Dim tabDetails As Telerik.Web.UI.RadTab = __BuildControlTabSupportTicketDetails()
            __ctrl.Add(tabDetails)
            Dim tabNotes As Telerik.Web.UI.RadTab = __BuildControlTabSupportTicketNotes()
            __ctrl.Add(tabNotes)
            Dim tabOptions As Telerik.Web.UI.RadTab = __BuildControlTabSupportTicketOptions()
            __ctrl.Add(tabOptions)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControlRadTabStripSupportTicketDetails() As Telerik.Web.UI.RadTabStrip
            Dim ctrl As New Telerik.Web.UI.RadTabStrip()
            RadTabStripSupportTicketDetails = ctrl
            ctrl.SkinID = "RadTabStrip"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "RadTabStripSupportTicketDetails"
            ctrl.MultiPageID = "RadMultiPageSupportTicketDetails"
            ctrl.SelectedIndex = 0
            __BuildControl__control2(ctrl.Tabs)
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlTabToolBar1() As interface_base_usercontrols_tabtoolbar_ascx
            Dim ctrl As New interface_base_usercontrols_tabtoolbar_ascx()
            TabToolBar1 = ctrl
            ctrl.InitializeAsUserControl(Me.Page)
            ctrl.ID = "TabToolBar1"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlLabelTicketUser() As TCAdmin.SDK.Web.UI.Label
            Dim ctrl As New TCAdmin.SDK.Web.UI.Label()
            LabelTicketUser = ctrl
            ctrl.SkinID = "Label"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "LabelTicketUser"
            ctrl.Text = "User:"
            ctrl.EnableViewState = False
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control4() As HtmlTableCell
            Dim cell As New HtmlTableCell("td")
            CType(cell, IAttributeAccessor).SetAttribute("class", "FieldName")
            Dim parser As IParserAccessor = cell
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        "))
            Dim child As TCAdmin.SDK.Web.UI.Label = __BuildControlLabelTicketUser()
            parser.AddParsedSubObject(child)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    "))
            Return cell
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlUsersTicketUser() As interface_base_usercontrols_objectselection_users_ascx
            Dim ctrl As New interface_base_usercontrols_objectselection_users_ascx()
            UsersTicketUser = ctrl
            ctrl.InitializeAsUserControl(Me.Page)
            ctrl.ID = "UsersTicketUser"
            ctrl.SkipSecurityOnBind = True
            ctrl.ShowSubAdmins = False
            ctrl.ShowAdmins = False
            ctrl.AutoPostBack = True
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control5() As HtmlTableCell
            Dim cell As New HtmlTableCell("td")
            CType(cell, IAttributeAccessor).SetAttribute("class", "FieldValue")
            Dim parser As IParserAccessor = cell
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        "))
            Dim child As interface_base_usercontrols_objectselection_users_ascx = __BuildControlUsersTicketUser()
            parser.AddParsedSubObject(child)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    "))
            Return cell
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control3(__ctrl As HtmlTableCellCollection)
            Dim nameCell As HtmlTableCell = __BuildControl__control4()
            __ctrl.Add(nameCell)
            Dim valueCell As HtmlTableCell = __BuildControl__control5()
            __ctrl.Add(valueCell)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControlTRTicketUser() As HtmlTableRow
            Dim row As New HtmlTableRow()
            TRTicketUser = row
            row.ID = "TRTicketUser"
            row.Visible = False
            __BuildControl__control3(row.Cells)
            Return row
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlLabelDepartment() As TCAdmin.SDK.Web.UI.Label
            Dim ctrl As New TCAdmin.SDK.Web.UI.Label()
            LabelDepartment = ctrl
            ctrl.SkinID = "Label"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "LabelDepartment"
            ctrl.Text = "Department:"
            ctrl.EnableViewState = False
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlDropDownListDepartment() As TCAdmin.SDK.Web.UI.DropDownList
            Dim ctrl As New TCAdmin.SDK.Web.UI.DropDownList()
            DropDownListDepartment = ctrl
            ctrl.SkinID = "DropDownList"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "DropDownListDepartment"
            ctrl.DataTextField = "Name"
            ctrl.DataValueField = "SupportCategoryId"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlLabelDepartmentDisplay() As TCAdmin.SDK.Web.UI.Label
            Dim ctrl As New TCAdmin.SDK.Web.UI.Label()
            LabelDepartmentDisplay = ctrl
            ctrl.SkinID = "Label"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "LabelDepartmentDisplay"
            ctrl.Visible = False
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlLabelPriority() As TCAdmin.SDK.Web.UI.Label
            Dim ctrl As New TCAdmin.SDK.Web.UI.Label()
            LabelPriority = ctrl
            ctrl.SkinID = "Label"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "LabelPriority"
            ctrl.Text = "Priority:"
            ctrl.EnableViewState = False
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlDropDownListPriority() As TCAdmin.SDK.Web.UI.DropDownList
            Dim ctrl As New TCAdmin.SDK.Web.UI.DropDownList()
            DropDownListPriority = ctrl
            ctrl.SkinID = "DropDownList"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "DropDownListPriority"
            ctrl.EnumAssembly = "TCAdmin.Support.SDK"
            ctrl.EnumType = "TCAdmin.Support.SDK.Resources.Objects.SupportTicketPriority"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlLabelPriorityDisplay() As TCAdmin.SDK.Web.UI.Label
            Dim ctrl As New TCAdmin.SDK.Web.UI.Label()
            LabelPriorityDisplay = ctrl
            ctrl.SkinID = "Label"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "LabelPriorityDisplay"
            ctrl.Visible = False
            ctrl.EnumAssembly = "TCAdmin.Support.SDK"
            ctrl.EnumType = "TCAdmin.Support.SDK.Resources.Objects.SupportTicketPriority"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlLabelStatus() As TCAdmin.SDK.Web.UI.Label
            Dim ctrl As New TCAdmin.SDK.Web.UI.Label()
            LabelStatus = ctrl
            ctrl.SkinID = "Label"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "LabelStatus"
            ctrl.Text = "Status:"
            ctrl.EnableViewState = False
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control7() As HtmlTableCell
            Dim cell As New HtmlTableCell("td")
            CType(cell, IAttributeAccessor).SetAttribute("class", "FieldName")
            Dim parser As IParserAccessor = cell
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        "))
            Dim child As TCAdmin.SDK.Web.UI.Label = __BuildControlLabelStatus()
            parser.AddParsedSubObject(child)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    "))
            Return cell
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlLabelStatusDisplay() As TCAdmin.SDK.Web.UI.Label
            Dim ctrl As New TCAdmin.SDK.Web.UI.Label()
            LabelStatusDisplay = ctrl
            ctrl.SkinID = "Label"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "LabelStatusDisplay"
            ctrl.EnumAssembly = "TCAdmin.Support.SDK"
            ctrl.EnumType = "TCAdmin.Support.SDK.Resources.Objects.SupportTicketStatus"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control8() As HtmlTableCell
            Dim cell As New HtmlTableCell("td")
            CType(cell, IAttributeAccessor).SetAttribute("class", "FieldValue")
            Dim parser As IParserAccessor = cell
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        "))
            Dim child As TCAdmin.SDK.Web.UI.Label = __BuildControlLabelStatusDisplay()
            parser.AddParsedSubObject(child)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    "))
            Return cell
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control6(__ctrl As HtmlTableCellCollection)
            Dim nameCell As HtmlTableCell = __BuildControl__control7()
            __ctrl.Add(nameCell)
            Dim valueCell As HtmlTableCell = __BuildControl__control8()
            __ctrl.Add(valueCell)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControlTRStatus() As HtmlTableRow
            Dim row As New HtmlTableRow()
            TRStatus = row
            row.ID = "TRStatus"
            __BuildControl__control6(row.Cells)
            Return row
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlLabelRelatedService() As TCAdmin.SDK.Web.UI.Label
            Dim ctrl As New TCAdmin.SDK.Web.UI.Label()
            LabelRelatedService = ctrl
            ctrl.SkinID = "Label"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "LabelRelatedService"
            ctrl.Text = "Related Service:"
            ctrl.EnableViewState = False
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlDropDownListRelatedService() As TCAdmin.SDK.Web.UI.DropDownList
            Dim ctrl As New TCAdmin.SDK.Web.UI.DropDownList()
            DropDownListRelatedService = ctrl
            ctrl.SkinID = "DropDownList"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "DropDownListRelatedService"
            ctrl.DataTextField = "Name"
            ctrl.DataValueField = "UniqueId"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlLabelRelatedServiceDisplay() As TCAdmin.SDK.Web.UI.Label
            Dim ctrl As New TCAdmin.SDK.Web.UI.Label()
            LabelRelatedServiceDisplay = ctrl
            ctrl.SkinID = "Label"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "LabelRelatedServiceDisplay"
            ctrl.Visible = False
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlHyperLinkRelatedService() As TCAdmin.SDK.Web.UI.HyperLink
            Dim ctrl As New TCAdmin.SDK.Web.UI.HyperLink()
            HyperLinkRelatedService = ctrl
            ctrl.SkinID = "HyperLink"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "HyperLinkRelatedService"
            ctrl.Target = "_blank"
            ctrl.Visible = False
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlLabelSubject() As TCAdmin.SDK.Web.UI.Label
            Dim ctrl As New TCAdmin.SDK.Web.UI.Label()
            LabelSubject = ctrl
            ctrl.SkinID = "Label"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "LabelSubject"
            ctrl.Text = "Subject:"
            ctrl.EnableViewState = False
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlTextBoxSubject() As TCAdmin.SDK.Web.UI.TextBox
            Dim ctrl As New TCAdmin.SDK.Web.UI.TextBox()
            TextBoxSubject = ctrl
            ctrl.SkinID = "TextBox"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "TextBoxSubject"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlRequiredFieldValidatorSubject() As TCAdmin.SDK.Web.UI.RequiredFieldValidator
            Dim ctrl As New TCAdmin.SDK.Web.UI.RequiredFieldValidator()
            RequiredFieldValidatorSubject = ctrl
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "RequiredFieldValidatorSubject"
            ctrl.Display = ValidatorDisplay.Dynamic
            ctrl.ControlToValidate = "TextBoxSubject"
            ctrl.ValidationGroup = "NewTicket"
            ctrl.ErrorMessage = "The subject is required."
            ctrl.SetFocusOnError = True
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlLabelSubjectDisplay() As TCAdmin.SDK.Web.UI.Label
            Dim ctrl As New TCAdmin.SDK.Web.UI.Label()
            LabelSubjectDisplay = ctrl
            ctrl.SkinID = "Label"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "LabelSubjectDisplay"
            ctrl.Visible = False
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlLabelMessage() As TCAdmin.SDK.Web.UI.Label
            Dim ctrl As New TCAdmin.SDK.Web.UI.Label()
            LabelMessage = ctrl
            ctrl.SkinID = "Label"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "LabelMessage"
            ctrl.Text = "Message:"
            ctrl.EnableViewState = False
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control10() As HtmlTableCell
            Dim cell As New HtmlTableCell("td")
            CType(cell, IAttributeAccessor).SetAttribute("class", "FieldName Top")
            Dim parser As IParserAccessor = cell
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        "))
            Dim child As TCAdmin.SDK.Web.UI.Label = __BuildControlLabelMessage()
            parser.AddParsedSubObject(child)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    "))
            Return cell
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlTextBoxMessage() As TCAdmin.SDK.Web.UI.TextBox
            Dim ctrl As New TCAdmin.SDK.Web.UI.TextBox()
            TextBoxMessage = ctrl
            ctrl.SkinID = "TextAreaLargeText"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "TextBoxMessage"
            ctrl.TextMode = TextBoxMode.MultiLine
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlRequiredFieldValidatorMessage() As TCAdmin.SDK.Web.UI.RequiredFieldValidator
            Dim ctrl As New TCAdmin.SDK.Web.UI.RequiredFieldValidator()
            RequiredFieldValidatorMessage = ctrl
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "RequiredFieldValidatorMessage"
            ctrl.Display = ValidatorDisplay.Dynamic
            ctrl.ControlToValidate = "TextBoxMessage"
            ctrl.ValidationGroup = "NewTicket"
            ctrl.ErrorMessage = "The message is required."
            ctrl.SetFocusOnError = True
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control11() As HtmlTableCell
            Dim cell As New HtmlTableCell("td")
            CType(cell, IAttributeAccessor).SetAttribute("class", "FieldValue")
            Dim parser As IParserAccessor = cell
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        <div class=""TextAreaLargeWrapper"">" & vbCrLf & "                        "))
            Dim messageBox As TCAdmin.SDK.Web.UI.TextBox = __BuildControlTextBoxMessage()
            parser.AddParsedSubObject(messageBox)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        <div class=""Validator"">"))
            Dim validator As TCAdmin.SDK.Web.UI.RequiredFieldValidator = __BuildControlRequiredFieldValidatorMessage()
            parser.AddParsedSubObject(validator)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        </div></div>" & vbCrLf & "                    "))
            Return cell
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control9(__ctrl As HtmlTableCellCollection)
            Dim nameCell As HtmlTableCell = __BuildControl__control10()
            __ctrl.Add(nameCell)
            Dim valueCell As HtmlTableCell = __BuildControl__control11()
            __ctrl.Add(valueCell)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControlTRMessage() As HtmlTableRow
            Dim row As New HtmlTableRow()
            TRMessage = row
            row.ID = "TRMessage"
            __BuildControl__control9(row.Cells)
            Return row
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlLabelAttachment() As TCAdmin.SDK.Web.UI.Label
            Dim ctrl As New TCAdmin.SDK.Web.UI.Label()
            LabelAttachment = ctrl
            ctrl.SkinID = "Label"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "LabelAttachment"
            ctrl.Text = "Attachment:"
            ctrl.EnableViewState = False
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control13() As HtmlTableCell
            Dim cell As New HtmlTableCell("td")
            CType(cell, IAttributeAccessor).SetAttribute("class", "FieldName")
            Dim parser As IParserAccessor = cell
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        "))
            Dim child As TCAdmin.SDK.Web.UI.Label = __BuildControlLabelAttachment()
            parser.AddParsedSubObject(child)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    "))
            Return cell
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlFileUploadAttachment() As FileUpload
            Dim ctrl As New FileUpload()
            FileUploadAttachment = ctrl
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "FileUploadAttachment"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlLabelAttachmentLimits() As TCAdmin.SDK.Web.UI.Label
            Dim ctrl As New TCAdmin.SDK.Web.UI.Label()
            LabelAttachmentLimits = ctrl
            ctrl.SkinID = "ErrorLabel"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "LabelAttachmentLimits"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control14() As HtmlTableCell
            Dim cell As New HtmlTableCell("td")
            CType(cell, IAttributeAccessor).SetAttribute("class", "FieldValue")
            Dim parser As IParserAccessor = cell
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        "))
            Dim upload As FileUpload = __BuildControlFileUploadAttachment()
            parser.AddParsedSubObject(upload)
            parser.AddParsedSubObject(New LiteralControl("&nbsp;"))
            Dim limits As TCAdmin.SDK.Web.UI.Label = __BuildControlLabelAttachmentLimits()
            parser.AddParsedSubObject(limits)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    "))
            Return cell
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control12(__ctrl As HtmlTableCellCollection)
            Dim nameCell As HtmlTableCell = __BuildControl__control13()
            __ctrl.Add(nameCell)
            Dim valueCell As HtmlTableCell = __BuildControl__control14()
            __ctrl.Add(valueCell)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControlTRAttachment() As HtmlTableRow
            Dim row As New HtmlTableRow()
            TRAttachment = row
            row.ID = "TRAttachment"
            __BuildControl__control12(row.Cells)
            Return row
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control16() As TCAdmin.SDK.Web.UI.Label
            Dim ctrl As New TCAdmin.SDK.Web.UI.Label()
            ctrl.TemplateControl = Me
            ctrl.SkinID = "Label"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "LabelTicketHistory"
            AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control16
            Return ctrl
        End Function

        Public Sub __DataBinding__control16(sender As Object, e As EventArgs)
            Dim target As TCAdmin.SDK.Web.UI.Label = CType(sender, TCAdmin.SDK.Web.UI.Label)
            Dim Container As RepeaterItem = CType(target.BindingContainer, RepeaterItem)
            target.Text = Convert.ToString(Message_TicketHistory, CultureInfo.CurrentCulture)
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control15(__ctrl As Control)
            Dim parser As IParserAccessor = __ctrl
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(2172, 257, True))
            Dim historyLabel As TCAdmin.SDK.Web.UI.Label = __BuildControl__control16()
            parser.AddParsedSubObject(historyLabel)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                        </tr>" & vbCrLf & "                "))
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control18() As TCAdmin.SDK.Web.UI.Label
            Dim ctrl As New TCAdmin.SDK.Web.UI.Label()
            ctrl.TemplateControl = Me
            ctrl.SkinID = "Label"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "LabelReplyUser"
            AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control18
            Return ctrl
        End Function

        Public Sub __DataBinding__control18(sender As Object, e As EventArgs)
            Dim target As TCAdmin.SDK.Web.UI.Label = CType(sender, TCAdmin.SDK.Web.UI.Label)
            Dim Container As RepeaterItem = CType(target.BindingContainer, RepeaterItem)
            target.Text = HttpUtility.HtmlEncode(Convert.ToString(DataBinder.Eval(Container, "DataItem.OwnerFullDisplayName"), CultureInfo.CurrentCulture))
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control19() As TCAdmin.SDK.Web.UI.Label
            Dim ctrl As New TCAdmin.SDK.Web.UI.Label()
            ctrl.TemplateControl = Me
            ctrl.SkinID = "Label"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "LabelReplyDate"
            AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control19
            Return ctrl
        End Function

        Public Sub __DataBinding__control19(sender As Object, e As EventArgs)
            Dim target As TCAdmin.SDK.Web.UI.Label = CType(sender, TCAdmin.SDK.Web.UI.Label)
            Dim Container As RepeaterItem = CType(target.BindingContainer, RepeaterItem)
            target.Text = Convert.ToString(DataBinder.Eval(Container, "DataItem.CreatedOn"), CultureInfo.CurrentCulture)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control20() As DataBoundLiteralControl
            Dim ctrl As New DataBoundLiteralControl(2, 1)
            ctrl.TemplateControl = Me
            ctrl.SetStaticString(0, vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                    <tr class=""")
            ctrl.SetStaticString(1, """>" & vbCrLf & "                        <td colspan=""2"">" & vbCrLf & "                            <div class=""TextAreaLargeWrapper""><pre style=""white-space: pre-wrap;"">")
            AddHandler ctrl.DataBinding, AddressOf Me.__DataBind__control20
            Return ctrl
        End Function

        Public Sub __DataBind__control20(sender As Object, e As EventArgs)
            Dim target As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
            Dim Container As RepeaterItem = CType(target.BindingContainer, RepeaterItem)
            target.SetDataBoundString(0, Convert.ToString(IIf(CBool(DataBinder.Eval(Container, "DataItem.IsAdminReply")), "TCAdmin_GridRow", "TCAdmin_GridHoverRow"), CultureInfo.CurrentCulture))
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control21() As TCAdmin.SDK.Web.UI.Label
            Dim ctrl As New TCAdmin.SDK.Web.UI.Label()
            ctrl.TemplateControl = Me
            ctrl.SkinID = "Label"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "LabelReplyMessage"
            ctrl.EnableViewState = True
            AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control21
            Return ctrl
        End Function

        Public Sub __DataBinding__control21(sender As Object, e As EventArgs)
            Dim target As TCAdmin.SDK.Web.UI.Label = CType(sender, TCAdmin.SDK.Web.UI.Label)
            Dim Container As RepeaterItem = CType(target.BindingContainer, RepeaterItem)
            target.Text = HttpUtility.HtmlEncode(Convert.ToString(DataBinder.Eval(Container, "DataItem.Message"), CultureInfo.CurrentCulture))
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control25() As TCAdmin.SDK.Web.UI.Image
            Dim ctrl As New TCAdmin.SDK.Web.UI.Image()
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "ImageIcon"
            AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control25
            Return ctrl
        End Function

        Public Sub __DataBinding__control25(sender As Object, e As EventArgs)
            Dim target As TCAdmin.SDK.Web.UI.Image = CType(sender, TCAdmin.SDK.Web.UI.Image)
            Dim Container As RepeaterItem = CType(target.BindingContainer, RepeaterItem)
            target.ImageUrl = Convert.ToString(GetFileIcon(CStr(DataBinder.Eval(Container, "DataItem.FileName"))), CultureInfo.CurrentCulture)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control26() As TCAdmin.SDK.Web.UI.Label
            Dim ctrl As New TCAdmin.SDK.Web.UI.Label()
            ctrl.SkinID = "Label"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "LabelAttachment"
            AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control26
            Return ctrl
        End Function

        Public Sub __DataBinding__control26(sender As Object, e As EventArgs)
            Dim target As TCAdmin.SDK.Web.UI.Label = CType(sender, TCAdmin.SDK.Web.UI.Label)
            Dim Container As RepeaterItem = CType(target.BindingContainer, RepeaterItem)
            target.Text = HttpUtility.HtmlEncode(Convert.ToString(DataBinder.Eval(Container, "DataItem.FileName"), CultureInfo.CurrentCulture))
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control24() As TCAdmin.SDK.Web.UI.HyperLink
            Dim ctrl As New TCAdmin.SDK.Web.UI.HyperLink()
            ctrl.TemplateControl = Me
            ctrl.SkinID = "HyperLink"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "HyperLinkDownloadAttachment"
            Dim icon As TCAdmin.SDK.Web.UI.Image = __BuildControl__control25()
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(icon)
            Dim fileLabel As TCAdmin.SDK.Web.UI.Label = __BuildControl__control26()
            parser.AddParsedSubObject(fileLabel)
            AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control24
            Return ctrl
        End Function

        Public Sub __DataBinding__control24(sender As Object, e As EventArgs)
            Dim target As TCAdmin.SDK.Web.UI.HyperLink = CType(sender, TCAdmin.SDK.Web.UI.HyperLink)
            Dim Container As RepeaterItem = CType(target.BindingContainer, RepeaterItem)
            target.NavigateUrl = Convert.ToString(String.Format("~/Interface/Support/DownloadAttachment.ashx?ticketid={1}&replyid={2}&attachid={3}&http-compress=false", DataBinder.Eval(Container, "DataItem.UserId"), DataBinder.Eval(Container, "DataItem.TicketId"), DataBinder.Eval(Container, "DataItem.ReplyId"), DataBinder.Eval(Container, "DataItem.AttachId")), CultureInfo.CurrentCulture)
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control23(__ctrl As Control)
            Dim parser As IParserAccessor = __ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    <div class=""TCAdmin_Attachment"">"))
            Dim link As TCAdmin.SDK.Web.UI.HyperLink = __BuildControl__control24()
            parser.AddParsedSubObject(link)
            parser.AddParsedSubObject(New LiteralControl("</div>" & vbCrLf & "                                "))
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control22() As Repeater
            Dim ctrl As New Repeater()
            ctrl.TemplateControl = Me
            ctrl.ItemTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf Me.__BuildControl__control23))
            ctrl.ID = "RepeaterAttachments"
            AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control22
            Return ctrl
        End Function

        Public Sub __DataBinding__control22(sender As Object, e As EventArgs)
            Dim target As Repeater = CType(sender, Repeater)
            Dim Container As RepeaterItem = CType(target.BindingContainer, RepeaterItem)
            target.DataSource = DataBinder.Eval(Container, "DataItem.Attachments")
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control17(__ctrl As Control)
            Dim parser As IParserAccessor = __ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    <tr class=""TCAdmin_GridHeaderSubHeader"">" & vbCrLf & "                        <td>" & vbCrLf & "                            "))
            Dim replyUser As TCAdmin.SDK.Web.UI.Label = __BuildControl__control18()
            parser.AddParsedSubObject(replyUser)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                        <td align=""right"">" & vbCrLf & "                            "))
            Dim replyDate As TCAdmin.SDK.Web.UI.Label = __BuildControl__control19()
            parser.AddParsedSubObject(replyDate)
            Dim rowClass As DataBoundLiteralControl = __BuildControl__control20()
            parser.AddParsedSubObject(rowClass)
            Dim replyMessage As TCAdmin.SDK.Web.UI.Label = __BuildControl__control21()
            parser.AddParsedSubObject(replyMessage)
            parser.AddParsedSubObject(New LiteralControl("</pre></div>" & vbCrLf & "                            "))
            Dim attachments As Repeater = __BuildControl__control22()
            parser.AddParsedSubObject(attachments)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                "))
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control28() As TCAdmin.SDK.Web.UI.Label
            Dim ctrl As New TCAdmin.SDK.Web.UI.Label()
            ctrl.TemplateControl = Me
            ctrl.SkinID = "Label"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "LabelReplyUser"
            AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control28
            Return ctrl
        End Function

        Public Sub __DataBinding__control28(sender As Object, e As EventArgs)
            Dim target As TCAdmin.SDK.Web.UI.Label = CType(sender, TCAdmin.SDK.Web.UI.Label)
            Dim Container As RepeaterItem = CType(target.BindingContainer, RepeaterItem)
            target.Text = HttpUtility.HtmlEncode(Convert.ToString(DataBinder.Eval(Container, "DataItem.OwnerFullDisplayName"), CultureInfo.CurrentCulture))
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control29() As TCAdmin.SDK.Web.UI.Label
            Dim ctrl As New TCAdmin.SDK.Web.UI.Label()
            ctrl.TemplateControl = Me
            ctrl.SkinID = "Label"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "LabelReplyDate"
            AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control29
            Return ctrl
        End Function

        Public Sub __DataBinding__control29(sender As Object, e As EventArgs)
            Dim target As TCAdmin.SDK.Web.UI.Label = CType(sender, TCAdmin.SDK.Web.UI.Label)
            Dim Container As RepeaterItem = CType(target.BindingContainer, RepeaterItem)
            target.Text = Convert.ToString(DataBinder.Eval(Container, "DataItem.CreatedOn"), CultureInfo.CurrentCulture)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control30() As DataBoundLiteralControl
            Dim ctrl As New DataBoundLiteralControl(2, 1)
            ctrl.TemplateControl = Me
            ctrl.SetStaticString(0, vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                    <tr class=""")
            ctrl.SetStaticString(1, """>" & vbCrLf & "                        <td colspan=""2"">" & vbCrLf & "                            <div class=""TextAreaLargeWrapper""><pre style=""white-space: pre-wrap;"">")
            AddHandler ctrl.DataBinding, AddressOf Me.__DataBind__control30
            Return ctrl
        End Function

        Public Sub __DataBind__control30(sender As Object, e As EventArgs)
            Dim target As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
            Dim Container As RepeaterItem = CType(target.BindingContainer, RepeaterItem)
            target.SetDataBoundString(0, Convert.ToString(IIf(CBool(DataBinder.Eval(Container, "DataItem.IsAdminReply")), "TCAdmin_GridAlternatingRow", "TCAdmin_GridHoverRow"), CultureInfo.CurrentCulture))
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control31() As TCAdmin.SDK.Web.UI.Label
            Dim ctrl As New TCAdmin.SDK.Web.UI.Label()
            ctrl.TemplateControl = Me
            ctrl.SkinID = "Label"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "LabelReplyMessage"
            ctrl.EnableViewState = True
            AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control31
            Return ctrl
        End Function

        Public Sub __DataBinding__control31(sender As Object, e As EventArgs)
            Dim target As TCAdmin.SDK.Web.UI.Label = CType(sender, TCAdmin.SDK.Web.UI.Label)
            Dim Container As RepeaterItem = CType(target.BindingContainer, RepeaterItem)
            target.Text = HttpUtility.HtmlEncode(Convert.ToString(DataBinder.Eval(Container, "DataItem.Message"), CultureInfo.CurrentCulture))
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control35() As TCAdmin.SDK.Web.UI.Image
            Dim ctrl As New TCAdmin.SDK.Web.UI.Image()
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "ImageIcon"
            AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control35
            Return ctrl
        End Function

        Public Sub __DataBinding__control35(sender As Object, e As EventArgs)
            Dim target As TCAdmin.SDK.Web.UI.Image = CType(sender, TCAdmin.SDK.Web.UI.Image)
            Dim Container As RepeaterItem = CType(target.BindingContainer, RepeaterItem)
            target.ImageUrl = Convert.ToString(GetFileIcon(CStr(DataBinder.Eval(Container, "DataItem.FileName"))), CultureInfo.CurrentCulture)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control36() As TCAdmin.SDK.Web.UI.Label
            Dim ctrl As New TCAdmin.SDK.Web.UI.Label()
            ctrl.SkinID = "Label"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "LabelAttachment"
            AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control36
            Return ctrl
        End Function

        Public Sub __DataBinding__control36(sender As Object, e As EventArgs)
            Dim target As TCAdmin.SDK.Web.UI.Label = CType(sender, TCAdmin.SDK.Web.UI.Label)
            Dim Container As RepeaterItem = CType(target.BindingContainer, RepeaterItem)
            target.Text = HttpUtility.HtmlEncode(Convert.ToString(DataBinder.Eval(Container, "DataItem.FileName"), CultureInfo.CurrentCulture))
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control34() As TCAdmin.SDK.Web.UI.HyperLink
            Dim ctrl As New TCAdmin.SDK.Web.UI.HyperLink()
            ctrl.TemplateControl = Me
            ctrl.SkinID = "HyperLink"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "HyperLinkDownloadAttachment"
            Dim icon As TCAdmin.SDK.Web.UI.Image = __BuildControl__control35()
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(icon)
            Dim fileLabel As TCAdmin.SDK.Web.UI.Label = __BuildControl__control36()
            parser.AddParsedSubObject(fileLabel)
            AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control34
            Return ctrl
        End Function

        Public Sub __DataBinding__control34(sender As Object, e As EventArgs)
            Dim target As TCAdmin.SDK.Web.UI.HyperLink = CType(sender, TCAdmin.SDK.Web.UI.HyperLink)
            Dim Container As RepeaterItem = CType(target.BindingContainer, RepeaterItem)
            target.NavigateUrl = Convert.ToString(String.Format("~/Interface/Support/DownloadAttachment.ashx?ticketid={1}&replyid={2}&attachid={3}&http-compress=false", DataBinder.Eval(Container, "DataItem.UserId"), DataBinder.Eval(Container, "DataItem.TicketId"), DataBinder.Eval(Container, "DataItem.ReplyId"), DataBinder.Eval(Container, "DataItem.AttachId")), CultureInfo.CurrentCulture)
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control33(__ctrl As Control)
            Dim parser As IParserAccessor = __ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    <div class=""TCAdmin_Attachment"">"))
            Dim link As TCAdmin.SDK.Web.UI.HyperLink = __BuildControl__control34()
            parser.AddParsedSubObject(link)
            parser.AddParsedSubObject(New LiteralControl("</div>" & vbCrLf & "                                "))
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control32() As Repeater
            Dim ctrl As New Repeater()
            ctrl.TemplateControl = Me
            ctrl.ItemTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf Me.__BuildControl__control33))
            ctrl.ID = "RepeaterAttachments"
            AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control32
            Return ctrl
        End Function

        Public Sub __DataBinding__control32(sender As Object, e As EventArgs)
            Dim target As Repeater = CType(sender, Repeater)
            Dim Container As RepeaterItem = CType(target.BindingContainer, RepeaterItem)
            target.DataSource = DataBinder.Eval(Container, "DataItem.Attachments")
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control27(__ctrl As Control)
            Dim parser As IParserAccessor = __ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    <tr class=""TCAdmin_GridHeaderSubHeader"">" & vbCrLf & "                        <td>" & vbCrLf & "                            "))
            Dim replyUser As TCAdmin.SDK.Web.UI.Label = __BuildControl__control28()
            parser.AddParsedSubObject(replyUser)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                        <td align=""right"">" & vbCrLf & "                            "))
            Dim replyDate As TCAdmin.SDK.Web.UI.Label = __BuildControl__control29()
            parser.AddParsedSubObject(replyDate)
            Dim rowClass As DataBoundLiteralControl = __BuildControl__control30()
            parser.AddParsedSubObject(rowClass)
            Dim replyMessage As TCAdmin.SDK.Web.UI.Label = __BuildControl__control31()
            parser.AddParsedSubObject(replyMessage)
            parser.AddParsedSubObject(New LiteralControl("</pre></div>" & vbCrLf & "                            "))
            Dim attachments As Repeater = __BuildControl__control32()
            parser.AddParsedSubObject(attachments)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                "))
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control37(__ctrl As Control)
            Dim parser As IParserAccessor = __ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    </table>" & vbCrLf & "                "))
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControlRepeaterTicketHistory() As Repeater
            Dim ctrl As New Repeater()
            RepeaterTicketHistory = ctrl
            ctrl.HeaderTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf Me.__BuildControl__control15))
            ctrl.ItemTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf Me.__BuildControl__control17))
            ctrl.AlternatingItemTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf Me.__BuildControl__control27))
            ctrl.FooterTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf Me.__BuildControl__control37))
            ctrl.ID = "RepeaterTicketHistory"
            ctrl.Visible = False
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlPanelDetailsContainer() As TCAdmin.SDK.Web.UI.Panel
            Dim ctrl As New TCAdmin.SDK.Web.UI.Panel()
            PanelDetailsContainer = ctrl
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "PanelDetailsContainer"
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            <table cellspacing=""0"" cellpadding=""0"" border=""0"" class=""Table"">" & vbCrLf & "                <tr>" & vbCrLf & "                    <td class=""TCAdmin_VerticalSpacer"" colspan=""2"">" & vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "                "))
            Dim ticketUserRow As HtmlTableRow = __BuildControlTRTicketUser()
            parser.AddParsedSubObject(ticketUserRow)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                <tr>" & vbCrLf & "                    <td class=""FieldName"">" & vbCrLf & "                        "))
            Dim departmentLabel As TCAdmin.SDK.Web.UI.Label = __BuildControlLabelDepartment()
            parser.AddParsedSubObject(departmentLabel)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                    <td class=""FieldValue"">" & vbCrLf & "                        "))
            Dim departmentList As TCAdmin.SDK.Web.UI.DropDownList = __BuildControlDropDownListDepartment()
            parser.AddParsedSubObject(departmentList)
            Dim departmentDisplay As TCAdmin.SDK.Web.UI.Label = __BuildControlLabelDepartmentDisplay()
            parser.AddParsedSubObject(departmentDisplay)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "                <tr>" & vbCrLf & "                    <td class=""FieldName"">" & vbCrLf & "                        "))
            Dim priorityLabel As TCAdmin.SDK.Web.UI.Label = __BuildControlLabelPriority()
            parser.AddParsedSubObject(priorityLabel)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                    <td class=""FieldValue"">" & vbCrLf & "                        "))
            Dim priorityList As TCAdmin.SDK.Web.UI.DropDownList = __BuildControlDropDownListPriority()
            parser.AddParsedSubObject(priorityList)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        "))
            Dim priorityDisplay As TCAdmin.SDK.Web.UI.Label = __BuildControlLabelPriorityDisplay()
            parser.AddParsedSubObject(priorityDisplay)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "                "))
            Dim statusRow As HtmlTableRow = __BuildControlTRStatus()
            parser.AddParsedSubObject(statusRow)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                <tr>" & vbCrLf & "                    <td class=""FieldName"">" & vbCrLf & "                        "))
            Dim relatedServiceLabel As TCAdmin.SDK.Web.UI.Label = __BuildControlLabelRelatedService()
            parser.AddParsedSubObject(relatedServiceLabel)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                    <td class=""FieldValue"">" & vbCrLf & "                        "))
            Dim relatedServiceList As TCAdmin.SDK.Web.UI.DropDownList = __BuildControlDropDownListRelatedService()
            parser.AddParsedSubObject(relatedServiceList)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        "))
            Dim relatedServiceDisplay As TCAdmin.SDK.Web.UI.Label = __BuildControlLabelRelatedServiceDisplay()
            parser.AddParsedSubObject(relatedServiceDisplay)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        "))
            Dim relatedServiceLink As TCAdmin.SDK.Web.UI.HyperLink = __BuildControlHyperLinkRelatedService()
            parser.AddParsedSubObject(relatedServiceLink)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "                <tr>" & vbCrLf & "                    <td class=""FieldName"">" & vbCrLf & "                        "))
            Dim subjectLabel As TCAdmin.SDK.Web.UI.Label = __BuildControlLabelSubject()
            parser.AddParsedSubObject(subjectLabel)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                    <td class=""FieldValue"">" & vbCrLf & "                        "))
            Dim subjectBox As TCAdmin.SDK.Web.UI.TextBox = __BuildControlTextBoxSubject()
            parser.AddParsedSubObject(subjectBox)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        <div class=""Validator"">"))
            Dim subjectValidator As TCAdmin.SDK.Web.UI.RequiredFieldValidator = __BuildControlRequiredFieldValidatorSubject()
            parser.AddParsedSubObject(subjectValidator)
            parser.AddParsedSubObject(New LiteralControl("</div>" & vbCrLf & "                        "))
            Dim subjectDisplay As TCAdmin.SDK.Web.UI.Label = __BuildControlLabelSubjectDisplay()
            parser.AddParsedSubObject(subjectDisplay)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "                "))
            Dim messageRow As HtmlTableRow = __BuildControlTRMessage()
            parser.AddParsedSubObject(messageRow)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                "))
            Dim attachmentRow As HtmlTableRow = __BuildControlTRAttachment()
            parser.AddParsedSubObject(attachmentRow)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(2429, 293, True))
            Dim history As Repeater = __BuildControlRepeaterTicketHistory()
            parser.AddParsedSubObject(history)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "            </table>" & vbCrLf & "            "))
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlPageViewSupportTicketDetails() As Telerik.Web.UI.RadPageView
            Dim ctrl As New Telerik.Web.UI.RadPageView()
            PageViewSupportTicketDetails = ctrl
            ctrl.SkinID = "RadPageView"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "PageViewSupportTicketDetails"
            ctrl.Selected = True
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
            Dim panel As TCAdmin.SDK.Web.UI.Panel = __BuildControlPanelDetailsContainer()
            parser.AddParsedSubObject(panel)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlLabelPrivateNote() As TCAdmin.SDK.Web.UI.Label
            Dim ctrl As New TCAdmin.SDK.Web.UI.Label()
            LabelPrivateNote = ctrl
            ctrl.SkinID = "Label"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "LabelPrivateNote"
            ctrl.Text = "Private Note:"
            ctrl.EnableViewState = False
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control39() As HtmlTableCell
            Dim cell As New HtmlTableCell("td")
            CType(cell, IAttributeAccessor).SetAttribute("class", "FieldName Top")
            Dim parser As IParserAccessor = cell
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        "))
            Dim child As TCAdmin.SDK.Web.UI.Label = __BuildControlLabelPrivateNote()
            parser.AddParsedSubObject(child)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    "))
            Return cell
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlTextBoxPrivateNote() As TCAdmin.SDK.Web.UI.TextBox
            Dim ctrl As New TCAdmin.SDK.Web.UI.TextBox()
            TextBoxPrivateNote = ctrl
            ctrl.SkinID = "TextAreaLargeText"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "TextBoxPrivateNote"
            ctrl.TextMode = TextBoxMode.MultiLine
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlRequiredFieldValidatorPrivateNote() As TCAdmin.SDK.Web.UI.RequiredFieldValidator
            Dim ctrl As New TCAdmin.SDK.Web.UI.RequiredFieldValidator()
            RequiredFieldValidatorPrivateNote = ctrl
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "RequiredFieldValidatorPrivateNote"
            ctrl.Display = ValidatorDisplay.Dynamic
            ctrl.ControlToValidate = "TextBoxPrivateNote"
            ctrl.ValidationGroup = "TicketNotes"
            ctrl.ErrorMessage = "The private note is required."
            ctrl.SetFocusOnError = True
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control40() As HtmlTableCell
            Dim cell As New HtmlTableCell("td")
            CType(cell, IAttributeAccessor).SetAttribute("class", "FieldValue")
            Dim parser As IParserAccessor = cell
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        <div class=""TextAreaLargeWrapper"">" & vbCrLf & "                        "))
            Dim noteBox As TCAdmin.SDK.Web.UI.TextBox = __BuildControlTextBoxPrivateNote()
            parser.AddParsedSubObject(noteBox)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        <div class=""Validator"">"))
            Dim validator As TCAdmin.SDK.Web.UI.RequiredFieldValidator = __BuildControlRequiredFieldValidatorPrivateNote()
            parser.AddParsedSubObject(validator)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        </div></div>" & vbCrLf & "                    "))
            Return cell
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control38(__ctrl As HtmlTableCellCollection)
            Dim nameCell As HtmlTableCell = __BuildControl__control39()
            __ctrl.Add(nameCell)
            Dim valueCell As HtmlTableCell = __BuildControl__control40()
            __ctrl.Add(valueCell)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControlTRPrivateNote() As HtmlTableRow
            Dim row As New HtmlTableRow()
            TRPrivateNote = row
            row.ID = "TRPrivateNote"
            __BuildControl__control38(row.Cells)
            Return row
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control42() As TCAdmin.SDK.Web.UI.Label
            Dim ctrl As New TCAdmin.SDK.Web.UI.Label()
            ctrl.TemplateControl = Me
            ctrl.SkinID = "Label"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "LabelTicketNotes"
            AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control42
            Return ctrl
        End Function

        Public Sub __DataBinding__control42(sender As Object, e As EventArgs)
            Dim target As TCAdmin.SDK.Web.UI.Label = CType(sender, TCAdmin.SDK.Web.UI.Label)
            Dim Container As RepeaterItem = CType(target.BindingContainer, RepeaterItem)
            target.Text = Convert.ToString(Message_TicketNotes, CultureInfo.CurrentCulture)
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control41(__ctrl As Control)
            Dim parser As IParserAccessor = __ctrl
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(2722, 257, True))
            Dim notesLabel As TCAdmin.SDK.Web.UI.Label = __BuildControl__control42()
            parser.AddParsedSubObject(notesLabel)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                        </tr>" & vbCrLf & "                "))
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control44() As TCAdmin.SDK.Web.UI.Label
            Dim ctrl As New TCAdmin.SDK.Web.UI.Label()
            ctrl.TemplateControl = Me
            ctrl.SkinID = "Label"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "LabelReplyUser"
            AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control44
            Return ctrl
        End Function

        Public Sub __DataBinding__control44(sender As Object, e As EventArgs)
            Dim target As TCAdmin.SDK.Web.UI.Label = CType(sender, TCAdmin.SDK.Web.UI.Label)
            Dim Container As RepeaterItem = CType(target.BindingContainer, RepeaterItem)
            target.Text = HttpUtility.HtmlEncode(Convert.ToString(DataBinder.Eval(Container, "DataItem.OwnerFullDisplayName"), CultureInfo.CurrentCulture))
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control45() As TCAdmin.SDK.Web.UI.Label
            Dim ctrl As New TCAdmin.SDK.Web.UI.Label()
            ctrl.TemplateControl = Me
            ctrl.SkinID = "Label"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "LabelReplyDate"
            AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control45
            Return ctrl
        End Function

        Public Sub __DataBinding__control45(sender As Object, e As EventArgs)
            Dim target As TCAdmin.SDK.Web.UI.Label = CType(sender, TCAdmin.SDK.Web.UI.Label)
            Dim Container As RepeaterItem = CType(target.BindingContainer, RepeaterItem)
            target.Text = Convert.ToString(DataBinder.Eval(Container, "DataItem.CreatedOn"), CultureInfo.CurrentCulture)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control46() As TCAdmin.SDK.Web.UI.Label
            Dim ctrl As New TCAdmin.SDK.Web.UI.Label()
            ctrl.TemplateControl = Me
            ctrl.SkinID = "Label"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "LabelReplyMessage"
            ctrl.EnableViewState = True
            AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control46
            Return ctrl
        End Function

        Public Sub __DataBinding__control46(sender As Object, e As EventArgs)
            Dim target As TCAdmin.SDK.Web.UI.Label = CType(sender, TCAdmin.SDK.Web.UI.Label)
            Dim Container As RepeaterItem = CType(target.BindingContainer, RepeaterItem)
            target.Text = HttpUtility.HtmlEncode(Convert.ToString(DataBinder.Eval(Container, "DataItem.Message"), CultureInfo.CurrentCulture))
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control43(__ctrl As Control)
            Dim parser As IParserAccessor = __ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    <tr class=""TCAdmin_GridHeaderSubHeader"">" & vbCrLf & "                        <td>" & vbCrLf & "                            "))
            Dim replyUser As TCAdmin.SDK.Web.UI.Label = __BuildControl__control44()
            parser.AddParsedSubObject(replyUser)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                        <td align=""right"">" & vbCrLf & "                            "))
            Dim replyDate As TCAdmin.SDK.Web.UI.Label = __BuildControl__control45()
            parser.AddParsedSubObject(replyDate)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                    <tr class=""TCAdmin_GridRow"">" & vbCrLf & "                        <td colspan=""2"">" & vbCrLf & "                            <div class=""TextAreaLargeWrapper""><pre style=""white-space: pre-wrap;"">"))
            Dim replyMessage As TCAdmin.SDK.Web.UI.Label = __BuildControl__control46()
            parser.AddParsedSubObject(replyMessage)
            parser.AddParsedSubObject(New LiteralControl("</pre></div>" & vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                "))
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control48() As TCAdmin.SDK.Web.UI.Label
            Dim ctrl As New TCAdmin.SDK.Web.UI.Label()
            ctrl.TemplateControl = Me
            ctrl.SkinID = "Label"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "LabelReplyUser"
            AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control48
            Return ctrl
        End Function

        Public Sub __DataBinding__control48(sender As Object, e As EventArgs)
            Dim target As TCAdmin.SDK.Web.UI.Label = CType(sender, TCAdmin.SDK.Web.UI.Label)
            Dim Container As RepeaterItem = CType(target.BindingContainer, RepeaterItem)
            target.Text = HttpUtility.HtmlEncode(Convert.ToString(DataBinder.Eval(Container, "DataItem.OwnerFullDisplayName"), CultureInfo.CurrentCulture))
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control49() As TCAdmin.SDK.Web.UI.Label
            Dim ctrl As New TCAdmin.SDK.Web.UI.Label()
            ctrl.TemplateControl = Me
            ctrl.SkinID = "Label"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "LabelReplyDate"
            AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control49
            Return ctrl
        End Function

        Public Sub __DataBinding__control49(sender As Object, e As EventArgs)
            Dim target As TCAdmin.SDK.Web.UI.Label = CType(sender, TCAdmin.SDK.Web.UI.Label)
            Dim Container As RepeaterItem = CType(target.BindingContainer, RepeaterItem)
            target.Text = Convert.ToString(DataBinder.Eval(Container, "DataItem.CreatedOn"), CultureInfo.CurrentCulture)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control50() As TCAdmin.SDK.Web.UI.Label
            Dim ctrl As New TCAdmin.SDK.Web.UI.Label()
            ctrl.TemplateControl = Me
            ctrl.SkinID = "Label"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "LabelReplyMessage"
            ctrl.EnableViewState = True
            AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control50
            Return ctrl
        End Function

        Public Sub __DataBinding__control50(sender As Object, e As EventArgs)
            Dim target As TCAdmin.SDK.Web.UI.Label = CType(sender, TCAdmin.SDK.Web.UI.Label)
            Dim Container As RepeaterItem = CType(target.BindingContainer, RepeaterItem)
            target.Text = HttpUtility.HtmlEncode(Convert.ToString(DataBinder.Eval(Container, "DataItem.Message"), CultureInfo.CurrentCulture))
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control47(__ctrl As Control)
            Dim parser As IParserAccessor = __ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    <tr class=""TCAdmin_GridHeaderSubHeader"">" & vbCrLf & "                        <td>" & vbCrLf & "                            "))
            Dim replyUser As TCAdmin.SDK.Web.UI.Label = __BuildControl__control48()
            parser.AddParsedSubObject(replyUser)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                        <td align=""right"">" & vbCrLf & "                            "))
            Dim replyDate As TCAdmin.SDK.Web.UI.Label = __BuildControl__control49()
            parser.AddParsedSubObject(replyDate)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(2979, 261, True))
            Dim replyMessage As TCAdmin.SDK.Web.UI.Label = __BuildControl__control50()
            parser.AddParsedSubObject(replyMessage)
            parser.AddParsedSubObject(New LiteralControl("</pre></div>" & vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                "))
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control51(__ctrl As Control)
            Dim parser As IParserAccessor = __ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    </table>" & vbCrLf & "                "))
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControlRepeaterTicketNotes() As Repeater
            Dim ctrl As New Repeater()
            RepeaterTicketNotes = ctrl
            ctrl.HeaderTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf Me.__BuildControl__control41))
            ctrl.ItemTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf Me.__BuildControl__control43))
            ctrl.AlternatingItemTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf Me.__BuildControl__control47))
            ctrl.FooterTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf Me.__BuildControl__control51))
            ctrl.ID = "RepeaterTicketNotes"
            ctrl.Visible = False
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlPanelNotesContainer() As TCAdmin.SDK.Web.UI.Panel
            Dim ctrl As New TCAdmin.SDK.Web.UI.Panel()
            PanelNotesContainer = ctrl
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "PanelNotesContainer"
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            <table cellspacing=""0"" cellpadding=""0"" border=""0"" class=""Table"">" & vbCrLf & "                <tr>" & vbCrLf & "                    <td class=""TCAdmin_VerticalSpacer"" colspan=""2"">" & vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "                "))
            Dim privateNoteRow As HtmlTableRow = __BuildControlTRPrivateNote()
            parser.AddParsedSubObject(privateNoteRow)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(3240, 304, True))
            Dim notes As Repeater = __BuildControlRepeaterTicketNotes()
            parser.AddParsedSubObject(notes)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "            </table>" & vbCrLf & "            "))
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlPageViewSupportTicketNotes() As Telerik.Web.UI.RadPageView
            Dim ctrl As New Telerik.Web.UI.RadPageView()
            PageViewSupportTicketNotes = ctrl
            ctrl.SkinID = "RadPageView"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "PageViewSupportTicketNotes"
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
            Dim panel As TCAdmin.SDK.Web.UI.Panel = __BuildControlPanelNotesContainer()
            parser.AddParsedSubObject(panel)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlLabelOptionsDepartment() As TCAdmin.SDK.Web.UI.Label
            Dim ctrl As New TCAdmin.SDK.Web.UI.Label()
            LabelOptionsDepartment = ctrl
            ctrl.SkinID = "Label"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "LabelOptionsDepartment"
            ctrl.Text = "Department:"
            ctrl.EnableViewState = False
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlDropDownListOptionsDepartment() As TCAdmin.SDK.Web.UI.DropDownList
            Dim ctrl As New TCAdmin.SDK.Web.UI.DropDownList()
            DropDownListOptionsDepartment = ctrl
            ctrl.SkinID = "DropDownList"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "DropDownListOptionsDepartment"
            ctrl.DataTextField = "Name"
            ctrl.DataValueField = "SupportCategoryId"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlLabelOptionsPriority() As TCAdmin.SDK.Web.UI.Label
            Dim ctrl As New TCAdmin.SDK.Web.UI.Label()
            LabelOptionsPriority = ctrl
            ctrl.SkinID = "Label"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "LabelOptionsPriority"
            ctrl.Text = "Priority:"
            ctrl.EnableViewState = False
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlDropDownListOptionsPriority() As TCAdmin.SDK.Web.UI.DropDownList
            Dim ctrl As New TCAdmin.SDK.Web.UI.DropDownList()
            DropDownListOptionsPriority = ctrl
            ctrl.SkinID = "DropDownList"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "DropDownListOptionsPriority"
            ctrl.EnumAssembly = "TCAdmin.Support.SDK"
            ctrl.EnumType = "TCAdmin.Support.SDK.Resources.Objects.SupportTicketPriority"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlLabelOptionsStatus() As TCAdmin.SDK.Web.UI.Label
            Dim ctrl As New TCAdmin.SDK.Web.UI.Label()
            LabelOptionsStatus = ctrl
            ctrl.SkinID = "Label"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "LabelOptionsStatus"
            ctrl.Text = "Status:"
            ctrl.EnableViewState = False
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlDropDownListOptionsStatus() As TCAdmin.SDK.Web.UI.DropDownList
            Dim ctrl As New TCAdmin.SDK.Web.UI.DropDownList()
            DropDownListOptionsStatus = ctrl
            ctrl.SkinID = "DropDownList"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "DropDownListOptionsStatus"
            ctrl.EnumAssembly = "TCAdmin.Support.SDK"
            ctrl.EnumType = "TCAdmin.Support.SDK.Resources.Objects.SupportTicketStatus"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlLabelOptionsRelatedService() As TCAdmin.SDK.Web.UI.Label
            Dim ctrl As New TCAdmin.SDK.Web.UI.Label()
            LabelOptionsRelatedService = ctrl
            ctrl.SkinID = "Label"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "LabelOptionsRelatedService"
            ctrl.Text = "Related Service:"
            ctrl.EnableViewState = False
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlDropDownListOptionsRelatedService() As TCAdmin.SDK.Web.UI.DropDownList
            Dim ctrl As New TCAdmin.SDK.Web.UI.DropDownList()
            DropDownListOptionsRelatedService = ctrl
            ctrl.SkinID = "DropDownList"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "DropDownListOptionsRelatedService"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlLabelOptionsSubject() As TCAdmin.SDK.Web.UI.Label
            Dim ctrl As New TCAdmin.SDK.Web.UI.Label()
            LabelOptionsSubject = ctrl
            ctrl.SkinID = "Label"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "LabelOptionsSubject"
            ctrl.Text = "Subject:"
            ctrl.EnableViewState = False
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlTextBoxOptionsSubject() As TCAdmin.SDK.Web.UI.TextBox
            Dim ctrl As New TCAdmin.SDK.Web.UI.TextBox()
            TextBoxOptionsSubject = ctrl
            ctrl.SkinID = "TextBox"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "TextBoxOptionsSubject"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlRequiredFieldValidatorOptionsSubject() As TCAdmin.SDK.Web.UI.RequiredFieldValidator
            Dim ctrl As New TCAdmin.SDK.Web.UI.RequiredFieldValidator()
            RequiredFieldValidatorOptionsSubject = ctrl
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "RequiredFieldValidatorOptionsSubject"
            ctrl.Display = ValidatorDisplay.Dynamic
            ctrl.ControlToValidate = "TextBoxOptionsSubject"
            ctrl.ValidationGroup = "TicketOptions"
            ctrl.ErrorMessage = "The subject is required."
            ctrl.SetFocusOnError = True
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlLabelAssignedTo() As TCAdmin.SDK.Web.UI.Label
            Dim ctrl As New TCAdmin.SDK.Web.UI.Label()
            LabelAssignedTo = ctrl
            ctrl.SkinID = "Label"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "LabelAssignedTo"
            ctrl.Text = "Assigned To:"
            ctrl.EnableViewState = False
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlUsersAssignedTo() As interface_base_usercontrols_objectselection_users_ascx
            Dim ctrl As New interface_base_usercontrols_objectselection_users_ascx()
            UsersAssignedTo = ctrl
            ctrl.InitializeAsUserControl(Me.Page)
            ctrl.ID = "UsersAssignedTo"
            ctrl.AutoDataBind = False
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlPageViewSupportTicketOptions() As Telerik.Web.UI.RadPageView
            Dim ctrl As New Telerik.Web.UI.RadPageView()
            PageViewSupportTicketOptions = ctrl
            ctrl.SkinID = "RadPageView"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "PageViewSupportTicketOptions"
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(3544, 311, True))
            Dim departmentLabel As TCAdmin.SDK.Web.UI.Label = __BuildControlLabelOptionsDepartment()
            parser.AddParsedSubObject(departmentLabel)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                    <td class=""FieldValue"">" & vbCrLf & "                        "))
            Dim departmentList As TCAdmin.SDK.Web.UI.DropDownList = __BuildControlDropDownListOptionsDepartment()
            parser.AddParsedSubObject(departmentList)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "                <tr>" & vbCrLf & "                    <td class=""FieldName"">" & vbCrLf & "                        "))
            Dim priorityLabel As TCAdmin.SDK.Web.UI.Label = __BuildControlLabelOptionsPriority()
            parser.AddParsedSubObject(priorityLabel)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                    <td class=""FieldValue"">" & vbCrLf & "                        "))
            Dim priorityList As TCAdmin.SDK.Web.UI.DropDownList = __BuildControlDropDownListOptionsPriority()
            parser.AddParsedSubObject(priorityList)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "                <tr>" & vbCrLf & "                    <td class=""FieldName"">" & vbCrLf & "                        "))
            Dim statusLabel As TCAdmin.SDK.Web.UI.Label = __BuildControlLabelOptionsStatus()
            parser.AddParsedSubObject(statusLabel)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                    <td class=""FieldValue"">" & vbCrLf & "                        "))
            Dim statusList As TCAdmin.SDK.Web.UI.DropDownList = __BuildControlDropDownListOptionsStatus()
            parser.AddParsedSubObject(statusList)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "                <tr>" & vbCrLf & "                    <td class=""FieldName"">" & vbCrLf & "                        "))
            Dim relatedServiceLabel As TCAdmin.SDK.Web.UI.Label = __BuildControlLabelOptionsRelatedService()
            parser.AddParsedSubObject(relatedServiceLabel)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                    <td class=""FieldValue"">" & vbCrLf & "                        "))
            Dim relatedServiceList As TCAdmin.SDK.Web.UI.DropDownList = __BuildControlDropDownListOptionsRelatedService()
            parser.AddParsedSubObject(relatedServiceList)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "                <tr>" & vbCrLf & "                    <td class=""FieldName"">" & vbCrLf & "                        "))
            Dim subjectLabel As TCAdmin.SDK.Web.UI.Label = __BuildControlLabelOptionsSubject()
            parser.AddParsedSubObject(subjectLabel)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                    <td class=""FieldValue"">" & vbCrLf & "                        "))
            Dim subjectBox As TCAdmin.SDK.Web.UI.TextBox = __BuildControlTextBoxOptionsSubject()
            parser.AddParsedSubObject(subjectBox)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        <div class=""Validator"">"))
            Dim subjectValidator As TCAdmin.SDK.Web.UI.RequiredFieldValidator = __BuildControlRequiredFieldValidatorOptionsSubject()
            parser.AddParsedSubObject(subjectValidator)
            parser.AddParsedSubObject(New LiteralControl("</div>" & vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "                <tr>" & vbCrLf & "                    <td class=""FieldName"">" & vbCrLf & "                        "))
            Dim assignedToLabel As TCAdmin.SDK.Web.UI.Label = __BuildControlLabelAssignedTo()
            parser.AddParsedSubObject(assignedToLabel)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                    <td class=""FieldValue"">" & vbCrLf & "                        "))
            Dim assignedTo As interface_base_usercontrols_objectselection_users_ascx = __BuildControlUsersAssignedTo()
            parser.AddParsedSubObject(assignedTo)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "                <tr>" & vbCrLf & "                    <td class=""TCAdmin_VerticalSpacer"" colspan=""2"">" & vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "            </table>" & vbCrLf & "        "))
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlRadMultiPageSupportTicketDetails() As Telerik.Web.UI.RadMultiPage
            Dim ctrl As New Telerik.Web.UI.RadMultiPage()
            RadMultiPageSupportTicketDetails = ctrl
            ctrl.SkinID = "RadMultiPage"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "RadMultiPageSupportTicketDetails"
            ctrl.SelectedIndex = 0
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            Dim detailsView As Telerik.Web.UI.RadPageView = __BuildControlPageViewSupportTicketDetails()
            parser.AddParsedSubObject(detailsView)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            Dim notesView As Telerik.Web.UI.RadPageView = __BuildControlPageViewSupportTicketNotes()
            parser.AddParsedSubObject(notesView)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            Dim optionsView As Telerik.Web.UI.RadPageView = __BuildControlPageViewSupportTicketOptions()
            parser.AddParsedSubObject(optionsView)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlPanelContainer() As TCAdmin.SDK.Web.UI.Panel
            Dim ctrl As New TCAdmin.SDK.Web.UI.Panel()
            PanelContainer = ctrl
            ctrl.SkinID = "Panel"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "PanelContainer"
            ctrl.IsHeaderContainer = True
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "<div>" & vbCrLf & "    "))
            Dim tabStrip As Telerik.Web.UI.RadTabStrip = __BuildControlRadTabStripSupportTicketDetails()
            parser.AddParsedSubObject(tabStrip)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
            Dim toolBar As interface_base_usercontrols_tabtoolbar_ascx = __BuildControlTabToolBar1()
            parser.AddParsedSubObject(toolBar)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "</div>" & vbCrLf & "<div style=""display:block;"">" & vbCrLf))
            Dim multiPage As Telerik.Web.UI.RadMultiPage = __BuildControlRadMultiPageSupportTicketDetails()
            parser.AddParsedSubObject(multiPage)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "</div>" & vbCrLf))
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlRadScriptBlock1() As Telerik.Web.UI.RadScriptBlock
            Dim ctrl As New Telerik.Web.UI.RadScriptBlock()
            RadScriptBlock1 = ctrl
            ctrl.ID = "RadScriptBlock1"
            ctrl.SetRenderMethodDelegate(New RenderMethod(AddressOf Me.__RenderRadScriptBlock1))
            Return ctrl
        End Function

        Private Sub __RenderRadScriptBlock1(__w As HtmlTextWriter, parameterContainer As Control)
            __w.Write(vbCrLf & "<script type=""text/javascript"">" & vbCrLf & "function ")
            __w.Write(Me.ClientID)
            __w.Write("AjaxRequestStart(sender, args){" & vbCrLf & "    var tab = $find(""")
            __w.Write(RadTabStripSupportTicketDetails.ClientID)
            __w.Write(""");" & vbCrLf & vbCrLf & "    if(tab.get_selectedTab().get_index()==0){" & vbCrLf & "        if($get(""")
            __w.Write(FileUploadAttachment.ClientID)
            __w.Write(""") && $get(""")
            __w.Write(FileUploadAttachment.ClientID)
            __w.Write(""").value){" & vbCrLf & "            args.set_enableAjax(false);" & vbCrLf & "        }" & vbCrLf & "    }" & vbCrLf & "}" & vbCrLf & vbCrLf & "function ")
            __w.Write(Me.ClientID)
            __w.Write("UpdateToolBarButtons(){" & vbCrLf & "    var tab = $find(""")
            __w.Write(RadTabStripSupportTicketDetails.ClientID)
            __w.Write(""");" & vbCrLf & "    var tb = $find(""")
            __w.Write(TabToolBar1.ToolBar.ClientID)
            Me.WriteUTF8ResourceString(__w, 3855, 2858, True)
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControlTree(__ctrl As interface_support_usercontrols_supportticketdetails_ascx)
            Dim ajaxManager As Telerik.Web.UI.RadAjaxManagerProxy = __BuildControlRadAjaxManager1()
            Dim parser As IParserAccessor = __ctrl
            parser.AddParsedSubObject(ajaxManager)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf))
            Dim containerPanel As TCAdmin.SDK.Web.UI.Panel = __BuildControlPanelContainer()
            parser.AddParsedSubObject(containerPanel)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf))
            Dim scriptBlock As Telerik.Web.UI.RadScriptBlock = __BuildControlRadScriptBlock1()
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
