Option Strict On
Option Explicit On

Imports System.Web.UI
Imports System.Web.UI.WebControls

Namespace ASP
    
    <Global.System.Runtime.CompilerServices.CompilerGlobalScopeAttribute()>  _
    Public Class interface_base_usercontrols_datacenterdetails_ascx
        Inherits Web.Base.DatacenterDetails
        
        Private Shared __initialized As Boolean
        
        Private Shared __stringResource As Object
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New()
            Me.AppRelativeVirtualPath = "~/Interface/Base/UserControls/DatacenterDetails.ascx"
            If Not __initialized Then
                __stringResource = Me.ReadStringResource()
                __initialized = True
            End If
        End Sub
        
        '''<summary>
        '''Profile property.
        '''</summary>
        Protected ReadOnly Overloads Property Profile() As System.Web.Profile.DefaultProfile
            Get
                Return CType(Me.Context.Profile,System.Web.Profile.DefaultProfile)
            End Get
        End Property
        
        '''<summary>
        '''SupportAutoEvents property.
        '''</summary>
        Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
            Get
                Return False
            End Get
        End Property
        
        '''<summary>
        '''ApplicationInstance property.
        '''</summary>
        Protected ReadOnly Overloads Property ApplicationInstance() As global_asax
            Get
                Return CType(Me.Context.ApplicationInstance,global_asax)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControlRadAjaxManager1() As Telerik.Web.UI.RadAjaxManagerProxy
            Dim __ctrl As Telerik.Web.UI.RadAjaxManagerProxy = New Telerik.Web.UI.RadAjaxManagerProxy()
            Me.RadAjaxManager1 = __ctrl
            __ctrl.ID = "RadAjaxManager1"
            Return __ctrl
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControlTabDatacenterInfo() As Telerik.Web.UI.RadTab
            Dim __ctrl As Telerik.Web.UI.RadTab = New Telerik.Web.UI.RadTab()
            Me.TabDatacenterInfo = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.Text = "Datacenter Settings"
            __ctrl.PageViewID = "PageViewDatacenterInformation"
            CType(__ctrl, IAttributeAccessor).SetAttribute("ID", "TabDatacenterInfo")
            Return __ctrl
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControlTabDatacenterCustomFields() As Telerik.Web.UI.RadTab
            Dim __ctrl As Telerik.Web.UI.RadTab = New Telerik.Web.UI.RadTab()
            Me.TabDatacenterCustomFields = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.Text = "Custom Fields"
            __ctrl.PageViewID = "PageViewDatacenterCustomFields"
            CType(__ctrl, IAttributeAccessor).SetAttribute("ID", "TabDatacenterCustomFields")
            Return __ctrl
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControlTabRemoteDbInfo() As Telerik.Web.UI.RadTab
            Dim __ctrl As Telerik.Web.UI.RadTab = New Telerik.Web.UI.RadTab()
            Me.TabRemoteDbInfo = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.Text = "Remote DB Connection"
            __ctrl.PageViewID = "PageViewRemoteDbConnection"
            CType(__ctrl, IAttributeAccessor).SetAttribute("ID", "TabRemoteDbInfo")
            Return __ctrl
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control2(ByVal __ctrl As Telerik.Web.UI.RadTabCollection)
            Dim infoTab As Telerik.Web.UI.RadTab = Me.__BuildControlTabDatacenterInfo()
            __ctrl.Add(infoTab)
            Dim customFieldsTab As Telerik.Web.UI.RadTab = Me.__BuildControlTabDatacenterCustomFields()
            __ctrl.Add(customFieldsTab)
            Dim remoteDbTab As Telerik.Web.UI.RadTab = Me.__BuildControlTabRemoteDbInfo()
            __ctrl.Add(remoteDbTab)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControlRadTabStripDatacenterDetails() As Telerik.Web.UI.RadTabStrip
            Dim __ctrl As Telerik.Web.UI.RadTabStrip = New Telerik.Web.UI.RadTabStrip()
            Me.RadTabStripDatacenterDetails = __ctrl
            __ctrl.SkinID = "RadTabStrip"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "RadTabStripDatacenterDetails"
            __ctrl.MultiPageID = "RadMultiPageDatacenterDetails"
            __ctrl.SelectedIndex = 0
            Me.__BuildControl__control2(__ctrl.Tabs)
            Return __ctrl
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControlTabToolBar1() As interface_base_usercontrols_tabtoolbar_ascx
            Dim __ctrl As interface_base_usercontrols_tabtoolbar_ascx = New interface_base_usercontrols_tabtoolbar_ascx()
            Me.TabToolBar1 = CType(__ctrl, Web.Base.TabToolBar)
            __ctrl.InitializeAsUserControl(Me.Page)
            __ctrl.ID = "TabToolBar1"
            Return __ctrl
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControlLabelName() As TCAdmin.SDK.Web.UI.Label
            Dim __ctrl As TCAdmin.SDK.Web.UI.Label = New TCAdmin.SDK.Web.UI.Label()
            Me.LabelName = __ctrl
            __ctrl.SkinID = "Label"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "LabelName"
            __ctrl.Text = "Name:"
            __ctrl.EnableViewState = False
            Return __ctrl
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControlTextBoxName() As TCAdmin.SDK.Web.UI.TextBox
            Dim __ctrl As TCAdmin.SDK.Web.UI.TextBox = New TCAdmin.SDK.Web.UI.TextBox()
            Me.TextBoxName = __ctrl
            __ctrl.SkinID = "TextBox"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "TextBoxName"
            __ctrl.ToolTip = "The datacenter's name."
            Return __ctrl
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControlRequiredFieldValidatorName() As TCAdmin.SDK.Web.UI.RequiredFieldValidator
            Dim __ctrl As TCAdmin.SDK.Web.UI.RequiredFieldValidator = New TCAdmin.SDK.Web.UI.RequiredFieldValidator()
            Me.RequiredFieldValidatorName = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "RequiredFieldValidatorName"
            __ctrl.Display = ValidatorDisplay.Dynamic
            __ctrl.ControlToValidate = "TextBoxName"
            __ctrl.ValidationGroup = "Datacenter"
            __ctrl.ErrorMessage = "The datacenter's name is required."
            __ctrl.SetFocusOnError = True
            Return __ctrl
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControlLabelLocation() As TCAdmin.SDK.Web.UI.Label
            Dim __ctrl As TCAdmin.SDK.Web.UI.Label = New TCAdmin.SDK.Web.UI.Label()
            Me.LabelLocation = __ctrl
            __ctrl.SkinID = "Label"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "LabelLocation"
            __ctrl.Text = "Location:"
            __ctrl.EnableViewState = False
            Return __ctrl
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControlTextBoxLocation() As TCAdmin.SDK.Web.UI.TextBox
            Dim __ctrl As TCAdmin.SDK.Web.UI.TextBox = New TCAdmin.SDK.Web.UI.TextBox()
            Me.TextBoxLocation = __ctrl
            __ctrl.SkinID = "TextBox"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "TextBoxLocation"
            __ctrl.ToolTip = "The datacenter's location."
            Return __ctrl
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControlRequiredFieldValidatorLocation() As TCAdmin.SDK.Web.UI.RequiredFieldValidator
            Dim __ctrl As TCAdmin.SDK.Web.UI.RequiredFieldValidator = New TCAdmin.SDK.Web.UI.RequiredFieldValidator()
            Me.RequiredFieldValidatorLocation = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "RequiredFieldValidatorLocation"
            __ctrl.Display = ValidatorDisplay.Dynamic
            __ctrl.ControlToValidate = "TextBoxLocation"
            __ctrl.ValidationGroup = "Datacenter"
            __ctrl.ErrorMessage = "The datacenter's location is required."
            __ctrl.SetFocusOnError = True
            Return __ctrl
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControlRecordInformation1() As interface_base_usercontrols_recordinformation_ascx
            Dim __ctrl As interface_base_usercontrols_recordinformation_ascx = New interface_base_usercontrols_recordinformation_ascx()
            Me.RecordInformation1 = CType(__ctrl, Web.Base.RecordInformation)
            __ctrl.InitializeAsUserControl(Me.Page)
            __ctrl.ID = "RecordInformation1"
            Return __ctrl
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControlPageViewDatacenterInformation() As Telerik.Web.UI.RadPageView
            Dim __ctrl As Telerik.Web.UI.RadPageView = New Telerik.Web.UI.RadPageView()
            Me.PageViewDatacenterInformation = __ctrl
            __ctrl.SkinID = "RadPageView"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "PageViewDatacenterInformation"
            __ctrl.Selected = True
            Dim __parser As IParserAccessor = CType(__ctrl, IParserAccessor)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(0, 311, True))
            Dim nameLabel As TCAdmin.SDK.Web.UI.Label = Me.__BuildControlLabelName()
            __parser.AddParsedSubObject(nameLabel)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                    <td class=""FieldValue"">" & vbCrLf & "                        "))
            Dim nameTextBox As TCAdmin.SDK.Web.UI.TextBox = Me.__BuildControlTextBoxName()
            __parser.AddParsedSubObject(nameTextBox)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        <div class=""Validator"">"))
            Dim nameValidator As TCAdmin.SDK.Web.UI.RequiredFieldValidator = Me.__BuildControlRequiredFieldValidatorName()
            __parser.AddParsedSubObject(nameValidator)
            __parser.AddParsedSubObject(New LiteralControl("</div>" & vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "                <tr>" & vbCrLf & "                    <td class=""FieldName"">" & vbCrLf & "                        "))
            Dim locationLabel As TCAdmin.SDK.Web.UI.Label = Me.__BuildControlLabelLocation()
            __parser.AddParsedSubObject(locationLabel)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                    <td class=""FieldValue"">" & vbCrLf & "                        "))
            Dim locationTextBox As TCAdmin.SDK.Web.UI.TextBox = Me.__BuildControlTextBoxLocation()
            __parser.AddParsedSubObject(locationTextBox)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        <div class=""Validator"">"))
            Dim locationValidator As TCAdmin.SDK.Web.UI.RequiredFieldValidator = Me.__BuildControlRequiredFieldValidatorLocation()
            __parser.AddParsedSubObject(locationValidator)
            __parser.AddParsedSubObject(New LiteralControl("</div>" & vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "                "))
            Dim recordInformation As interface_base_usercontrols_recordinformation_ascx = Me.__BuildControlRecordInformation1()
            __parser.AddParsedSubObject(recordInformation)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                <tr>" & vbCrLf & "                    <td class=""TCAdmin_VerticalSpacer"" colspan=""2"">" & vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "            </table>" & vbCrLf & "        "))
            Return __ctrl
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControlLabelCustomField1() As TCAdmin.SDK.Web.UI.Label
            Dim __ctrl As TCAdmin.SDK.Web.UI.Label = New TCAdmin.SDK.Web.UI.Label()
            Me.LabelCustomField1 = __ctrl
            __ctrl.SkinID = "Label"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "LabelCustomField1"
            __ctrl.Text = "Custom Field 1:"
            __ctrl.EnableViewState = False
            Return __ctrl
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControlTextBoxCustomField1() As TCAdmin.SDK.Web.UI.TextBox
            Dim __ctrl As TCAdmin.SDK.Web.UI.TextBox = New TCAdmin.SDK.Web.UI.TextBox()
            Me.TextBoxCustomField1 = __ctrl
            __ctrl.SkinID = "TextBox"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "TextBoxCustomField1"
            Return __ctrl
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControlLabelCustomField2() As TCAdmin.SDK.Web.UI.Label
            Dim __ctrl As TCAdmin.SDK.Web.UI.Label = New TCAdmin.SDK.Web.UI.Label()
            Me.LabelCustomField2 = __ctrl
            __ctrl.SkinID = "Label"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "LabelCustomField2"
            __ctrl.Text = "Custom Field 2:"
            __ctrl.EnableViewState = False
            Return __ctrl
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControlTextBoxCustomField2() As TCAdmin.SDK.Web.UI.TextBox
            Dim __ctrl As TCAdmin.SDK.Web.UI.TextBox = New TCAdmin.SDK.Web.UI.TextBox()
            Me.TextBoxCustomField2 = __ctrl
            __ctrl.SkinID = "TextBox"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "TextBoxCustomField2"
            Return __ctrl
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControlLabelCustomField3() As TCAdmin.SDK.Web.UI.Label
            Dim __ctrl As TCAdmin.SDK.Web.UI.Label = New TCAdmin.SDK.Web.UI.Label()
            Me.LabelCustomField3 = __ctrl
            __ctrl.SkinID = "Label"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "LabelCustomField3"
            __ctrl.Text = "Custom Field 3:"
            __ctrl.EnableViewState = False
            Return __ctrl
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControlTextBoxCustomField3() As TCAdmin.SDK.Web.UI.TextBox
            Dim __ctrl As TCAdmin.SDK.Web.UI.TextBox = New TCAdmin.SDK.Web.UI.TextBox()
            Me.TextBoxCustomField3 = __ctrl
            __ctrl.SkinID = "TextBox"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "TextBoxCustomField3"
            Return __ctrl
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControlLabelCustomField4() As TCAdmin.SDK.Web.UI.Label
            Dim __ctrl As TCAdmin.SDK.Web.UI.Label = New TCAdmin.SDK.Web.UI.Label()
            Me.LabelCustomField4 = __ctrl
            __ctrl.SkinID = "Label"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "LabelCustomField4"
            __ctrl.Text = "Custom Field 4:"
            __ctrl.EnableViewState = False
            Return __ctrl
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControlTextBoxCustomField4() As TCAdmin.SDK.Web.UI.TextBox
            Dim __ctrl As TCAdmin.SDK.Web.UI.TextBox = New TCAdmin.SDK.Web.UI.TextBox()
            Me.TextBoxCustomField4 = __ctrl
            __ctrl.SkinID = "TextBox"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "TextBoxCustomField4"
            Return __ctrl
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControlLabelCustomField5() As TCAdmin.SDK.Web.UI.Label
            Dim __ctrl As TCAdmin.SDK.Web.UI.Label = New TCAdmin.SDK.Web.UI.Label()
            Me.LabelCustomField5 = __ctrl
            __ctrl.SkinID = "Label"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "LabelCustomField5"
            __ctrl.Text = "Custom Field 5:"
            __ctrl.EnableViewState = False
            Return __ctrl
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControlTextBoxCustomField5() As TCAdmin.SDK.Web.UI.TextBox
            Dim __ctrl As TCAdmin.SDK.Web.UI.TextBox = New TCAdmin.SDK.Web.UI.TextBox()
            Me.TextBoxCustomField5 = __ctrl
            __ctrl.SkinID = "TextBox"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "TextBoxCustomField5"
            Return __ctrl
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControlLabelCustomField6() As TCAdmin.SDK.Web.UI.Label
            Dim __ctrl As TCAdmin.SDK.Web.UI.Label = New TCAdmin.SDK.Web.UI.Label()
            Me.LabelCustomField6 = __ctrl
            __ctrl.SkinID = "Label"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "LabelCustomField6"
            __ctrl.Text = "Custom Field 6:"
            __ctrl.EnableViewState = False
            Return __ctrl
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControlTextBoxCustomField6() As TCAdmin.SDK.Web.UI.TextBox
            Dim __ctrl As TCAdmin.SDK.Web.UI.TextBox = New TCAdmin.SDK.Web.UI.TextBox()
            Me.TextBoxCustomField6 = __ctrl
            __ctrl.SkinID = "TextBox"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "TextBoxCustomField6"
            Return __ctrl
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControlLabelCustomField7() As TCAdmin.SDK.Web.UI.Label
            Dim __ctrl As TCAdmin.SDK.Web.UI.Label = New TCAdmin.SDK.Web.UI.Label()
            Me.LabelCustomField7 = __ctrl
            __ctrl.SkinID = "Label"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "LabelCustomField7"
            __ctrl.Text = "Custom Field 7:"
            __ctrl.EnableViewState = False
            Return __ctrl
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControlTextBoxCustomField7() As TCAdmin.SDK.Web.UI.TextBox
            Dim __ctrl As TCAdmin.SDK.Web.UI.TextBox = New TCAdmin.SDK.Web.UI.TextBox()
            Me.TextBoxCustomField7 = __ctrl
            __ctrl.SkinID = "TextBox"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "TextBoxCustomField7"
            Return __ctrl
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControlLabelCustomField8() As TCAdmin.SDK.Web.UI.Label
            Dim __ctrl As TCAdmin.SDK.Web.UI.Label = New TCAdmin.SDK.Web.UI.Label()
            Me.LabelCustomField8 = __ctrl
            __ctrl.SkinID = "Label"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "LabelCustomField8"
            __ctrl.Text = "Custom Field 8:"
            __ctrl.EnableViewState = False
            Return __ctrl
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControlTextBoxCustomField8() As TCAdmin.SDK.Web.UI.TextBox
            Dim __ctrl As TCAdmin.SDK.Web.UI.TextBox = New TCAdmin.SDK.Web.UI.TextBox()
            Me.TextBoxCustomField8 = __ctrl
            __ctrl.SkinID = "TextBox"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "TextBoxCustomField8"
            Return __ctrl
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControlLabelCustomField9() As TCAdmin.SDK.Web.UI.Label
            Dim __ctrl As TCAdmin.SDK.Web.UI.Label = New TCAdmin.SDK.Web.UI.Label()
            Me.LabelCustomField9 = __ctrl
            __ctrl.SkinID = "Label"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "LabelCustomField9"
            __ctrl.Text = "Custom Field 9:"
            __ctrl.EnableViewState = False
            Return __ctrl
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControlTextBoxCustomField9() As TCAdmin.SDK.Web.UI.TextBox
            Dim __ctrl As TCAdmin.SDK.Web.UI.TextBox = New TCAdmin.SDK.Web.UI.TextBox()
            Me.TextBoxCustomField9 = __ctrl
            __ctrl.SkinID = "TextBox"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "TextBoxCustomField9"
            Return __ctrl
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControlLabelCustomField10() As TCAdmin.SDK.Web.UI.Label
            Dim __ctrl As TCAdmin.SDK.Web.UI.Label = New TCAdmin.SDK.Web.UI.Label()
            Me.LabelCustomField10 = __ctrl
            __ctrl.SkinID = "Label"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "LabelCustomField10"
            __ctrl.Text = "Custom Field 10:"
            __ctrl.EnableViewState = False
            Return __ctrl
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControlTextBoxCustomField10() As TCAdmin.SDK.Web.UI.TextBox
            Dim __ctrl As TCAdmin.SDK.Web.UI.TextBox = New TCAdmin.SDK.Web.UI.TextBox()
            Me.TextBoxCustomField10 = __ctrl
            __ctrl.SkinID = "TextBox"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "TextBoxCustomField10"
            Return __ctrl
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControlLabelCustomField11() As TCAdmin.SDK.Web.UI.Label
            Dim __ctrl As TCAdmin.SDK.Web.UI.Label = New TCAdmin.SDK.Web.UI.Label()
            Me.LabelCustomField11 = __ctrl
            __ctrl.SkinID = "Label"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "LabelCustomField11"
            __ctrl.Text = "Custom Field 11:"
            __ctrl.EnableViewState = False
            Return __ctrl
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControlTextBoxCustomField11() As TCAdmin.SDK.Web.UI.TextBox
            Dim __ctrl As TCAdmin.SDK.Web.UI.TextBox = New TCAdmin.SDK.Web.UI.TextBox()
            Me.TextBoxCustomField11 = __ctrl
            __ctrl.SkinID = "TextBox"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "TextBoxCustomField11"
            Return __ctrl
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControlLabelCustomField12() As TCAdmin.SDK.Web.UI.Label
            Dim __ctrl As TCAdmin.SDK.Web.UI.Label = New TCAdmin.SDK.Web.UI.Label()
            Me.LabelCustomField12 = __ctrl
            __ctrl.SkinID = "Label"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "LabelCustomField12"
            __ctrl.Text = "Custom Field 12:"
            __ctrl.EnableViewState = False
            Return __ctrl
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControlTextBoxCustomField12() As TCAdmin.SDK.Web.UI.TextBox
            Dim __ctrl As TCAdmin.SDK.Web.UI.TextBox = New TCAdmin.SDK.Web.UI.TextBox()
            Me.TextBoxCustomField12 = __ctrl
            __ctrl.SkinID = "TextBox"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "TextBoxCustomField12"
            Return __ctrl
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControlLabelCustomField13() As TCAdmin.SDK.Web.UI.Label
            Dim __ctrl As TCAdmin.SDK.Web.UI.Label = New TCAdmin.SDK.Web.UI.Label()
            Me.LabelCustomField13 = __ctrl
            __ctrl.SkinID = "Label"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "LabelCustomField13"
            __ctrl.Text = "Custom Field 13:"
            __ctrl.EnableViewState = False
            Return __ctrl
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControlTextBoxCustomField13() As TCAdmin.SDK.Web.UI.TextBox
            Dim __ctrl As TCAdmin.SDK.Web.UI.TextBox = New TCAdmin.SDK.Web.UI.TextBox()
            Me.TextBoxCustomField13 = __ctrl
            __ctrl.SkinID = "TextBox"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "TextBoxCustomField13"
            Return __ctrl
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControlLabelCustomField14() As TCAdmin.SDK.Web.UI.Label
            Dim __ctrl As TCAdmin.SDK.Web.UI.Label = New TCAdmin.SDK.Web.UI.Label()
            Me.LabelCustomField14 = __ctrl
            __ctrl.SkinID = "Label"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "LabelCustomField14"
            __ctrl.Text = "Custom Field 14:"
            __ctrl.EnableViewState = False
            Return __ctrl
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControlTextBoxCustomField14() As TCAdmin.SDK.Web.UI.TextBox
            Dim __ctrl As TCAdmin.SDK.Web.UI.TextBox = New TCAdmin.SDK.Web.UI.TextBox()
            Me.TextBoxCustomField14 = __ctrl
            __ctrl.SkinID = "TextBox"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "TextBoxCustomField14"
            Return __ctrl
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControlLabelCustomField15() As TCAdmin.SDK.Web.UI.Label
            Dim __ctrl As TCAdmin.SDK.Web.UI.Label = New TCAdmin.SDK.Web.UI.Label()
            Me.LabelCustomField15 = __ctrl
            __ctrl.SkinID = "Label"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "LabelCustomField15"
            __ctrl.Text = "Custom Field 15:"
            __ctrl.EnableViewState = False
            Return __ctrl
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControlTextBoxCustomField15() As TCAdmin.SDK.Web.UI.TextBox
            Dim __ctrl As TCAdmin.SDK.Web.UI.TextBox = New TCAdmin.SDK.Web.UI.TextBox()
            Me.TextBoxCustomField15 = __ctrl
            __ctrl.SkinID = "TextBox"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "TextBoxCustomField15"
            Return __ctrl
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControlPageViewDatacenterCustomFields() As Telerik.Web.UI.RadPageView
            Dim __ctrl As Telerik.Web.UI.RadPageView = New Telerik.Web.UI.RadPageView()
            Me.PageViewDatacenterCustomFields = __ctrl
            __ctrl.SkinID = "RadPageView"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "PageViewDatacenterCustomFields"
            Dim __parser As IParserAccessor = CType(__ctrl, IParserAccessor)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(311, 311, True))
            Dim customField1Label As TCAdmin.SDK.Web.UI.Label = Me.__BuildControlLabelCustomField1()
            __parser.AddParsedSubObject(customField1Label)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                    <td class=""FieldValue"">" & vbCrLf & "                        "))
            Dim customField1TextBox As TCAdmin.SDK.Web.UI.TextBox = Me.__BuildControlTextBoxCustomField1()
            __parser.AddParsedSubObject(customField1TextBox)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "                <tr>" & vbCrLf & "                    <td class=""FieldName"">" & vbCrLf & "                        "))
            Dim customField2Label As TCAdmin.SDK.Web.UI.Label = Me.__BuildControlLabelCustomField2()
            __parser.AddParsedSubObject(customField2Label)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                    <td class=""FieldValue"">" & vbCrLf & "                        "))
            Dim customField2TextBox As TCAdmin.SDK.Web.UI.TextBox = Me.__BuildControlTextBoxCustomField2()
            __parser.AddParsedSubObject(customField2TextBox)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "                <tr>" & vbCrLf & "                    <td class=""FieldName"">" & vbCrLf & "                        "))
            Dim customField3Label As TCAdmin.SDK.Web.UI.Label = Me.__BuildControlLabelCustomField3()
            __parser.AddParsedSubObject(customField3Label)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                    <td class=""FieldValue"">" & vbCrLf & "                        "))
            Dim customField3TextBox As TCAdmin.SDK.Web.UI.TextBox = Me.__BuildControlTextBoxCustomField3()
            __parser.AddParsedSubObject(customField3TextBox)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "                <tr>" & vbCrLf & "                    <td class=""FieldName"">" & vbCrLf & "                        "))
            Dim customField4Label As TCAdmin.SDK.Web.UI.Label = Me.__BuildControlLabelCustomField4()
            __parser.AddParsedSubObject(customField4Label)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                    <td class=""FieldValue"">" & vbCrLf & "                        "))
            Dim customField4TextBox As TCAdmin.SDK.Web.UI.TextBox = Me.__BuildControlTextBoxCustomField4()
            __parser.AddParsedSubObject(customField4TextBox)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "                <tr>" & vbCrLf & "                    <td class=""FieldName"">" & vbCrLf & "                        "))
            Dim customField5Label As TCAdmin.SDK.Web.UI.Label = Me.__BuildControlLabelCustomField5()
            __parser.AddParsedSubObject(customField5Label)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                    <td class=""FieldValue"">" & vbCrLf & "                        "))
            Dim customField5TextBox As TCAdmin.SDK.Web.UI.TextBox = Me.__BuildControlTextBoxCustomField5()
            __parser.AddParsedSubObject(customField5TextBox)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "                <tr>" & vbCrLf & "                    <td class=""FieldName"">" & vbCrLf & "                        "))
            Dim customField6Label As TCAdmin.SDK.Web.UI.Label = Me.__BuildControlLabelCustomField6()
            __parser.AddParsedSubObject(customField6Label)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                    <td class=""FieldValue"">" & vbCrLf & "                        "))
            Dim customField6TextBox As TCAdmin.SDK.Web.UI.TextBox = Me.__BuildControlTextBoxCustomField6()
            __parser.AddParsedSubObject(customField6TextBox)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "                <tr>" & vbCrLf & "                    <td class=""FieldName"">" & vbCrLf & "                        "))
            Dim customField7Label As TCAdmin.SDK.Web.UI.Label = Me.__BuildControlLabelCustomField7()
            __parser.AddParsedSubObject(customField7Label)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                    <td class=""FieldValue"">" & vbCrLf & "                        "))
            Dim customField7TextBox As TCAdmin.SDK.Web.UI.TextBox = Me.__BuildControlTextBoxCustomField7()
            __parser.AddParsedSubObject(customField7TextBox)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "                <tr>" & vbCrLf & "                    <td class=""FieldName"">" & vbCrLf & "                        "))
            Dim customField8Label As TCAdmin.SDK.Web.UI.Label = Me.__BuildControlLabelCustomField8()
            __parser.AddParsedSubObject(customField8Label)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                    <td class=""FieldValue"">" & vbCrLf & "                        "))
            Dim customField8TextBox As TCAdmin.SDK.Web.UI.TextBox = Me.__BuildControlTextBoxCustomField8()
            __parser.AddParsedSubObject(customField8TextBox)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "                <tr>" & vbCrLf & "                    <td class=""FieldName"">" & vbCrLf & "                        "))
            Dim customField9Label As TCAdmin.SDK.Web.UI.Label = Me.__BuildControlLabelCustomField9()
            __parser.AddParsedSubObject(customField9Label)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                    <td class=""FieldValue"">" & vbCrLf & "                        "))
            Dim customField9TextBox As TCAdmin.SDK.Web.UI.TextBox = Me.__BuildControlTextBoxCustomField9()
            __parser.AddParsedSubObject(customField9TextBox)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "                <tr>" & vbCrLf & "                    <td class=""FieldName"">" & vbCrLf & "                        "))
            Dim customField10Label As TCAdmin.SDK.Web.UI.Label = Me.__BuildControlLabelCustomField10()
            __parser.AddParsedSubObject(customField10Label)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                    <td class=""FieldValue"">" & vbCrLf & "                        "))
            Dim customField10TextBox As TCAdmin.SDK.Web.UI.TextBox = Me.__BuildControlTextBoxCustomField10()
            __parser.AddParsedSubObject(customField10TextBox)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "                <tr>" & vbCrLf & "                    <td class=""FieldName"">" & vbCrLf & "                        "))
            Dim customField11Label As TCAdmin.SDK.Web.UI.Label = Me.__BuildControlLabelCustomField11()
            __parser.AddParsedSubObject(customField11Label)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                    <td class=""FieldValue"">" & vbCrLf & "                        "))
            Dim customField11TextBox As TCAdmin.SDK.Web.UI.TextBox = Me.__BuildControlTextBoxCustomField11()
            __parser.AddParsedSubObject(customField11TextBox)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "                <tr>" & vbCrLf & "                    <td class=""FieldName"">" & vbCrLf & "                        "))
            Dim customField12Label As TCAdmin.SDK.Web.UI.Label = Me.__BuildControlLabelCustomField12()
            __parser.AddParsedSubObject(customField12Label)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                    <td class=""FieldValue"">" & vbCrLf & "                        "))
            Dim customField12TextBox As TCAdmin.SDK.Web.UI.TextBox = Me.__BuildControlTextBoxCustomField12()
            __parser.AddParsedSubObject(customField12TextBox)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "                <tr>" & vbCrLf & "                    <td class=""FieldName"">" & vbCrLf & "                        "))
            Dim customField13Label As TCAdmin.SDK.Web.UI.Label = Me.__BuildControlLabelCustomField13()
            __parser.AddParsedSubObject(customField13Label)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                    <td class=""FieldValue"">" & vbCrLf & "                        "))
            Dim customField13TextBox As TCAdmin.SDK.Web.UI.TextBox = Me.__BuildControlTextBoxCustomField13()
            __parser.AddParsedSubObject(customField13TextBox)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "                <tr>" & vbCrLf & "                    <td class=""FieldName"">" & vbCrLf & "                        "))
            Dim customField14Label As TCAdmin.SDK.Web.UI.Label = Me.__BuildControlLabelCustomField14()
            __parser.AddParsedSubObject(customField14Label)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                    <td class=""FieldValue"">" & vbCrLf & "                        "))
            Dim customField14TextBox As TCAdmin.SDK.Web.UI.TextBox = Me.__BuildControlTextBoxCustomField14()
            __parser.AddParsedSubObject(customField14TextBox)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "                <tr>" & vbCrLf & "                    <td class=""FieldName"">" & vbCrLf & "                        "))
            Dim customField15Label As TCAdmin.SDK.Web.UI.Label = Me.__BuildControlLabelCustomField15()
            __parser.AddParsedSubObject(customField15Label)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                    <td class=""FieldValue"">" & vbCrLf & "                        "))
            Dim customField15TextBox As TCAdmin.SDK.Web.UI.TextBox = Me.__BuildControlTextBoxCustomField15()
            __parser.AddParsedSubObject(customField15TextBox)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "                <tr>" & vbCrLf & "                    <td class=""TCAdmin_VerticalSpacer"" colspan=""2"">" & vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "            </table>" & vbCrLf & "        "))
            Return __ctrl
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControlLabelRemoteDBHelp() As TCAdmin.SDK.Web.UI.Label
            Dim __ctrl As TCAdmin.SDK.Web.UI.Label = New TCAdmin.SDK.Web.UI.Label()
            Me.LabelRemoteDBHelp = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.EnableViewState = False
            __ctrl.HtmlEncode = False
            __ctrl.ID = "LabelRemoteDBHelp"
            __ctrl.Text = "Use the datacenter's remote db settings if you have a MySQL Cluster (not master to slave replication).<br />Enabling this will override the default remote db connection."
            Return __ctrl
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControlCheckBoxRemoteDbEnable() As TCAdmin.SDK.Web.UI.CheckBox
            Dim __ctrl As TCAdmin.SDK.Web.UI.CheckBox = New TCAdmin.SDK.Web.UI.CheckBox()
            Me.CheckBoxRemoteDbEnable = __ctrl
            __ctrl.SkinID = "CheckBox"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "CheckBoxRemoteDbEnable"
            __ctrl.Text = "Enabled"
            __ctrl.ToolTip = "Enable or disable remote database connections."
            Return __ctrl
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControlLabelRemoteDbServer() As TCAdmin.SDK.Web.UI.Label
            Dim __ctrl As TCAdmin.SDK.Web.UI.Label = New TCAdmin.SDK.Web.UI.Label()
            Me.LabelRemoteDbServer = __ctrl
            __ctrl.SkinID = "Label"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "LabelRemoteDbServer"
            __ctrl.Text = "Server:"
            __ctrl.EnableViewState = False
            Return __ctrl
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControlTextBoxRemoteDbServer() As TCAdmin.SDK.Web.UI.TextBox
            Dim __ctrl As TCAdmin.SDK.Web.UI.TextBox = New TCAdmin.SDK.Web.UI.TextBox()
            Me.TextBoxRemoteDbServer = __ctrl
            __ctrl.SkinID = "TextBox"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "TextBoxRemoteDbServer"
            Return __ctrl
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControlLabelRemoteDbUser() As TCAdmin.SDK.Web.UI.Label
            Dim __ctrl As TCAdmin.SDK.Web.UI.Label = New TCAdmin.SDK.Web.UI.Label()
            Me.LabelRemoteDbUser = __ctrl
            __ctrl.SkinID = "Label"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "LabelRemoteDbUser"
            __ctrl.Text = "User:"
            __ctrl.EnableViewState = False
            Return __ctrl
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControlTextBoxRemoteDbUser() As TCAdmin.SDK.Web.UI.TextBox
            Dim __ctrl As TCAdmin.SDK.Web.UI.TextBox = New TCAdmin.SDK.Web.UI.TextBox()
            Me.TextBoxRemoteDbUser = __ctrl
            __ctrl.SkinID = "TextBox"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "TextBoxRemoteDbUser"
            Return __ctrl
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControlLabelRemoteDbPassword() As TCAdmin.SDK.Web.UI.Label
            Dim __ctrl As TCAdmin.SDK.Web.UI.Label = New TCAdmin.SDK.Web.UI.Label()
            Me.LabelRemoteDbPassword = __ctrl
            __ctrl.SkinID = "Label"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "LabelRemoteDbPassword"
            __ctrl.Text = "Password:"
            __ctrl.EnableViewState = False
            Return __ctrl
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControlTextBoxRemoteDbPassword() As TCAdmin.SDK.Web.UI.TextBox
            Dim __ctrl As TCAdmin.SDK.Web.UI.TextBox = New TCAdmin.SDK.Web.UI.TextBox()
            Me.TextBoxRemoteDbPassword = __ctrl
            __ctrl.SkinID = "TextBox"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "TextBoxRemoteDbPassword"
            __ctrl.TextMode = TextBoxMode.Password
            Return __ctrl
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControlLabelRemoteDbDatabase() As TCAdmin.SDK.Web.UI.Label
            Dim __ctrl As TCAdmin.SDK.Web.UI.Label = New TCAdmin.SDK.Web.UI.Label()
            Me.LabelRemoteDbDatabase = __ctrl
            __ctrl.SkinID = "Label"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "LabelRemoteDbDatabase"
            __ctrl.Text = "Database:"
            __ctrl.EnableViewState = False
            Return __ctrl
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControlTextBoxRemoteDbDatabase() As TCAdmin.SDK.Web.UI.TextBox
            Dim __ctrl As TCAdmin.SDK.Web.UI.TextBox = New TCAdmin.SDK.Web.UI.TextBox()
            Me.TextBoxRemoteDbDatabase = __ctrl
            __ctrl.SkinID = "TextBox"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "TextBoxRemoteDbDatabase"
            Return __ctrl
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControlLabelRemoteDbAdditionalParamenters() As TCAdmin.SDK.Web.UI.Label
            Dim __ctrl As TCAdmin.SDK.Web.UI.Label = New TCAdmin.SDK.Web.UI.Label()
            Me.LabelRemoteDbAdditionalParamenters = __ctrl
            __ctrl.SkinID = "Label"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "LabelRemoteDbAdditionalParamenters"
            __ctrl.Text = "Additional Parameters:"
            __ctrl.EnableViewState = False
            Return __ctrl
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControlTextBoxRemoteDbAdditionalParameters() As TCAdmin.SDK.Web.UI.TextBox
            Dim __ctrl As TCAdmin.SDK.Web.UI.TextBox = New TCAdmin.SDK.Web.UI.TextBox()
            Me.TextBoxRemoteDbAdditionalParameters = __ctrl
            __ctrl.SkinID = "TextBox"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "TextBoxRemoteDbAdditionalParameters"
            Return __ctrl
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControlPageViewRemoteDbConnection() As Telerik.Web.UI.RadPageView
            Dim __ctrl As Telerik.Web.UI.RadPageView = New Telerik.Web.UI.RadPageView()
            Me.PageViewRemoteDbConnection = __ctrl
            __ctrl.SkinID = "RadPageView"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "PageViewRemoteDbConnection"
            Dim __parser As IParserAccessor = CType(__ctrl, IParserAccessor)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(622, 364, True))
            Dim helpLabel As TCAdmin.SDK.Web.UI.Label = Me.__BuildControlLabelRemoteDBHelp()
            __parser.AddParsedSubObject(helpLabel)
            __parser.AddParsedSubObject(New LiteralControl("</div></td>" & vbCrLf & "                </tr>" & vbCrLf & "                <tr>" & vbCrLf & "                    <td class=""FieldName"">" & vbCrLf & "                    </td>" & vbCrLf & "                    <td class=""FieldValue"">" & vbCrLf & "                        "))
            Dim enableCheckBox As TCAdmin.SDK.Web.UI.CheckBox = Me.__BuildControlCheckBoxRemoteDbEnable()
            __parser.AddParsedSubObject(enableCheckBox)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "                <tr>" & vbCrLf & "                    <td class=""FieldName"">" & vbCrLf & "                        "))
            Dim serverLabel As TCAdmin.SDK.Web.UI.Label = Me.__BuildControlLabelRemoteDbServer()
            __parser.AddParsedSubObject(serverLabel)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                    <td class=""FieldValue"">" & vbCrLf & "                        "))
            Dim serverTextBox As TCAdmin.SDK.Web.UI.TextBox = Me.__BuildControlTextBoxRemoteDbServer()
            __parser.AddParsedSubObject(serverTextBox)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "                <tr>" & vbCrLf & "                    <td class=""FieldName"">" & vbCrLf & "                        "))
            Dim userLabel As TCAdmin.SDK.Web.UI.Label = Me.__BuildControlLabelRemoteDbUser()
            __parser.AddParsedSubObject(userLabel)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                    <td class=""FieldValue"">" & vbCrLf & "                        "))
            Dim userTextBox As TCAdmin.SDK.Web.UI.TextBox = Me.__BuildControlTextBoxRemoteDbUser()
            __parser.AddParsedSubObject(userTextBox)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "                <tr>" & vbCrLf & "                    <td class=""FieldName"">" & vbCrLf & "                        "))
            Dim passwordLabel As TCAdmin.SDK.Web.UI.Label = Me.__BuildControlLabelRemoteDbPassword()
            __parser.AddParsedSubObject(passwordLabel)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                    <td class=""FieldValue"">" & vbCrLf & "                        "))
            Dim passwordTextBox As TCAdmin.SDK.Web.UI.TextBox = Me.__BuildControlTextBoxRemoteDbPassword()
            __parser.AddParsedSubObject(passwordTextBox)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "                <tr>" & vbCrLf & "                    <td class=""FieldName"">" & vbCrLf & "                        "))
            Dim databaseLabel As TCAdmin.SDK.Web.UI.Label = Me.__BuildControlLabelRemoteDbDatabase()
            __parser.AddParsedSubObject(databaseLabel)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                    <td class=""FieldValue"">" & vbCrLf & "                        "))
            Dim databaseTextBox As TCAdmin.SDK.Web.UI.TextBox = Me.__BuildControlTextBoxRemoteDbDatabase()
            __parser.AddParsedSubObject(databaseTextBox)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "                <tr>" & vbCrLf & "                    <td class=""FieldName"">" & vbCrLf & "                        "))
            Dim additionalParametersLabel As TCAdmin.SDK.Web.UI.Label = Me.__BuildControlLabelRemoteDbAdditionalParamenters()
            __parser.AddParsedSubObject(additionalParametersLabel)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                    <td class=""FieldValue"">" & vbCrLf & "                        "))
            Dim additionalParametersTextBox As TCAdmin.SDK.Web.UI.TextBox = Me.__BuildControlTextBoxRemoteDbAdditionalParameters()
            __parser.AddParsedSubObject(additionalParametersTextBox)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "                <tr>" & vbCrLf & "                    <td class=""TCAdmin_VerticalSpacer"" colspan=""2"">" & vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "            </table>" & vbCrLf & "        "))
            Return __ctrl
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControlRadMultiPageDatacenterDetails() As Telerik.Web.UI.RadMultiPage
            Dim __ctrl As Telerik.Web.UI.RadMultiPage = New Telerik.Web.UI.RadMultiPage()
            Me.RadMultiPageDatacenterDetails = __ctrl
            __ctrl.SkinID = "RadMultiPage"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "RadMultiPageDatacenterDetails"
            __ctrl.SelectedIndex = 0
            Dim __parser As IParserAccessor = CType(__ctrl, IParserAccessor)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            Dim informationPageView As Telerik.Web.UI.RadPageView = Me.__BuildControlPageViewDatacenterInformation()
            __parser.AddParsedSubObject(informationPageView)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            Dim customFieldsPageView As Telerik.Web.UI.RadPageView = Me.__BuildControlPageViewDatacenterCustomFields()
            __parser.AddParsedSubObject(customFieldsPageView)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            Dim remoteDbPageView As Telerik.Web.UI.RadPageView = Me.__BuildControlPageViewRemoteDbConnection()
            __parser.AddParsedSubObject(remoteDbPageView)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
            Return __ctrl
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControlPanelContainer() As TCAdmin.SDK.Web.UI.Panel
            Dim __ctrl As TCAdmin.SDK.Web.UI.Panel = New TCAdmin.SDK.Web.UI.Panel()
            Me.PanelContainer = __ctrl
            __ctrl.SkinID = "Panel"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "PanelContainer"
            __ctrl.IsHeaderContainer = True
            Dim __parser As IParserAccessor = CType(__ctrl, IParserAccessor)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "<div>" & vbCrLf & "    "))
            Dim tabStrip As Telerik.Web.UI.RadTabStrip = Me.__BuildControlRadTabStripDatacenterDetails()
            __parser.AddParsedSubObject(tabStrip)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
            Dim toolBar As interface_base_usercontrols_tabtoolbar_ascx = Me.__BuildControlTabToolBar1()
            __parser.AddParsedSubObject(toolBar)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "</div>" & vbCrLf & "<div style=""display:block;"">" & vbCrLf))
            Dim multiPage As Telerik.Web.UI.RadMultiPage = Me.__BuildControlRadMultiPageDatacenterDetails()
            __parser.AddParsedSubObject(multiPage)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "</div>" & vbCrLf))
            Return __ctrl
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControlTree(ByVal __ctrl As interface_base_usercontrols_datacenterdetails_ascx)
            Dim ajaxManagerProxy As Telerik.Web.UI.RadAjaxManagerProxy = Me.__BuildControlRadAjaxManager1()
            Dim __parser As IParserAccessor = CType(__ctrl, IParserAccessor)
            __parser.AddParsedSubObject(ajaxManagerProxy)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf))
            Dim containerPanel As TCAdmin.SDK.Web.UI.Panel = Me.__BuildControlPanelContainer()
            __parser.AddParsedSubObject(containerPanel)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub FrameworkInitialize()
            MyBase.FrameworkInitialize()
            Me.SetStringResourcePointer(__stringResource, 0)
            Me.__BuildControlTree(Me)
        End Sub
    End Class
End Namespace
