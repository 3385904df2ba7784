Imports Web.Base

Namespace Global.ASP
    ''' <summary>
    ''' The server IP form (~/Interface/Base/UserControls/ServerIpDetails.ascx), which the create and
    ''' edit server IP pages name. The first commit holds neither its markup nor its compiled class:
    ''' this one is written in the style of the other forms (the server form, the private network
    ''' form), from the controls the pages list: a tab strip and tool bar, the server, the IP address
    ''' (required, an IPv4 address, one the server does not have yet) and the record information, in validation group "ServerIp".
    ''' </summary>
    <System.Runtime.CompilerServices.CompilerGlobalScope()>
    Public Class interface_base_usercontrols_serveripdetails_ascx
        Inherits Global.Web.Base.ServerIpDetails

        <DebuggerNonUserCode()>
        Public Sub New()
            MyBase.New()
            Me.AppRelativeVirtualPath = "~/Interface/Base/UserControls/ServerIpDetails.ascx"
        End Sub

        Protected ReadOnly Property Profile() As System.Web.Profile.DefaultProfile
            Get
                Return CType(Me.Context.Profile, System.Web.Profile.DefaultProfile)
            End Get
        End Property

        Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
            Get
                Return False
            End Get
        End Property

        Protected ReadOnly Property ApplicationInstance() As global_asax
            Get
                Return CType(Me.Context.ApplicationInstance, global_asax)
            End Get
        End Property

        <DebuggerNonUserCode()>
        Private Function __BuildControlRadTabStripServerIpDetails() As Global.Telerik.Web.UI.RadTabStrip
            Dim tab As New Global.Telerik.Web.UI.RadTab()
            TabServerIpInfo = tab
            tab.ApplyStyleSheetSkin(Me.Page)
            tab.Text = "Server IP Settings"
            tab.PageViewID = "PageViewServerIpInformation"
            Dim control As New Global.Telerik.Web.UI.RadTabStrip()
            RadTabStripServerIpDetails = control
            control.SkinID = "RadTabStrip"
            control.ApplyStyleSheetSkin(Me.Page)
            control.ID = "RadTabStripServerIpDetails"
            control.MultiPageID = "RadMultiPageServerIpDetails"
            control.SelectedIndex = 0
            control.Tabs.Add(tab)
            Return control
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlTabToolBar1() As interface_base_usercontrols_tabtoolbar_ascx
            Dim control As New interface_base_usercontrols_tabtoolbar_ascx()
            TabToolBar1 = control
            control.InitializeAsUserControl(Me.Page)
            control.ID = "TabToolBar1"
            Return control
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlLabel(id As String, text As String) As Global.TCAdmin.SDK.Web.UI.Label
            Dim control As New Global.TCAdmin.SDK.Web.UI.Label()
            control.SkinID = "Label"
            control.ApplyStyleSheetSkin(Me.Page)
            control.ID = id
            control.Text = text
            control.EnableViewState = False
            Return control
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlTextBoxIpAddress() As Global.TCAdmin.SDK.Web.UI.TextBox
            Dim control As New Global.TCAdmin.SDK.Web.UI.TextBox()
            TextBoxIpAddress = control
            control.SkinID = "TextBox"
            control.ApplyStyleSheetSkin(Me.Page)
            control.ID = "TextBoxIpAddress"
            control.ToolTip = "The IP address. It must be configured in the server's network settings."
            Return control
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlRequiredFieldValidatorIpAddress() As Global.TCAdmin.SDK.Web.UI.RequiredFieldValidator
            Dim control As New Global.TCAdmin.SDK.Web.UI.RequiredFieldValidator()
            RequiredFieldValidatorIpAddress = control
            control.ApplyStyleSheetSkin(Me.Page)
            control.ID = "RequiredFieldValidatorIpAddress"
            control.Display = System.Web.UI.WebControls.ValidatorDisplay.Dynamic
            control.ControlToValidate = "TextBoxIpAddress"
            control.ValidationGroup = "ServerIp"
            control.ErrorMessage = "The IP address is required."
            control.SetFocusOnError = True
            Return control
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlRegularExpressionValidatorIpAddress() As Global.TCAdmin.SDK.Web.UI.RegularExpressionValidator
            Dim control As New Global.TCAdmin.SDK.Web.UI.RegularExpressionValidator()
            RegularExpressionValidatorIpAddress = control
            control.ApplyStyleSheetSkin(Me.Page)
            control.ID = "RegularExpressionValidatorIpAddress"
            control.Display = System.Web.UI.WebControls.ValidatorDisplay.Dynamic
            control.ControlToValidate = "TextBoxIpAddress"
            control.ValidationGroup = "ServerIp"
            control.ErrorMessage = "The IP address is not valid."
            control.SetFocusOnError = True
            control.ValidationExpression = "\b(25[0-5]|2[0-4][0-9]|[01]?[0-9][0-9]?)\.(25[0-5]|2[0-4][0-9]|[01]?[0-9][0-9]?)\.(25[0-5]|2[0-4][0-9]|[01]?[0-9][0-9]?)\.(25[0-5]|2[0-4][0-9]|[01]?[0-9][0-9]?)\b"
            Return control
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlCustomValidatorIpAddress() As System.Web.UI.WebControls.CustomValidator
            Dim control As New System.Web.UI.WebControls.CustomValidator()
            CustomValidatorIpAddress = control
            control.ApplyStyleSheetSkin(Me.Page)
            control.ID = "CustomValidatorIpAddress"
            control.Display = System.Web.UI.WebControls.ValidatorDisplay.Dynamic
            control.ControlToValidate = "TextBoxIpAddress"
            control.ValidationGroup = "ServerIp"
            control.ErrorMessage = "The server already has this IP address."
            control.SetFocusOnError = True
            Return control
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlRecordInformation1() As interface_base_usercontrols_recordinformation_ascx
            Dim control As New interface_base_usercontrols_recordinformation_ascx()
            RecordInformation1 = control
            control.InitializeAsUserControl(Me.Page)
            control.ID = "RecordInformation1"
            Return control
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlRadMultiPageServerIpDetails() As Global.Telerik.Web.UI.RadMultiPage
            Dim view As New Global.Telerik.Web.UI.RadPageView()
            PageViewServerIpInformation = view
            view.SkinID = "RadPageView"
            view.ApplyStyleSheetSkin(Me.Page)
            view.ID = "PageViewServerIpInformation"
            view.Selected = True
            Dim parser As System.Web.UI.IParserAccessor = view
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "<table cellspacing=""0"" cellpadding=""0"" border=""0"" class=""Table"">" & vbCrLf & "    <tr>" & vbCrLf & "        <td class=""FieldName"">"))
            LabelServer = __BuildControlLabel("LabelServer", "Server:")
            parser.AddParsedSubObject(LabelServer)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl("</td>" & vbCrLf & "        <td class=""FieldValue"">"))
            LabelServerDisplay = __BuildControlLabel("LabelServerDisplay", String.Empty)
            parser.AddParsedSubObject(LabelServerDisplay)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl("</td>" & vbCrLf & "    </tr>" & vbCrLf & "    <tr>" & vbCrLf & "        <td class=""FieldName"">"))
            LabelIpAddress = __BuildControlLabel("LabelIpAddress", "IP Address:")
            parser.AddParsedSubObject(LabelIpAddress)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl("</td>" & vbCrLf & "        <td class=""FieldValue"">"))
            parser.AddParsedSubObject(__BuildControlTextBoxIpAddress())
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl("<div class=""Validator"">"))
            parser.AddParsedSubObject(__BuildControlRequiredFieldValidatorIpAddress())
            parser.AddParsedSubObject(__BuildControlRegularExpressionValidatorIpAddress())
            parser.AddParsedSubObject(__BuildControlCustomValidatorIpAddress())
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl("</div></td>" & vbCrLf & "    </tr>" & vbCrLf & "    "))
            parser.AddParsedSubObject(__BuildControlRecordInformation1())
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "</table>" & vbCrLf))
            Dim control As New Global.Telerik.Web.UI.RadMultiPage()
            RadMultiPageServerIpDetails = control
            control.SkinID = "RadMultiPage"
            control.ApplyStyleSheetSkin(Me.Page)
            control.ID = "RadMultiPageServerIpDetails"
            control.SelectedIndex = 0
            CType(control, System.Web.UI.IParserAccessor).AddParsedSubObject(view)
            Return control
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControlTree(ByVal __ctrl As interface_base_usercontrols_serveripdetails_ascx)
            Dim panel As New Global.TCAdmin.SDK.Web.UI.Panel()
            PanelContainer = panel
            panel.SkinID = "Panel"
            panel.ApplyStyleSheetSkin(Me.Page)
            panel.ID = "PanelContainer"
            panel.IsHeaderContainer = True
            Dim parser As System.Web.UI.IParserAccessor = panel
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "<div>" & vbCrLf & "    "))
            parser.AddParsedSubObject(__BuildControlRadTabStripServerIpDetails())
            parser.AddParsedSubObject(__BuildControlTabToolBar1())
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "</div>" & vbCrLf & "<div style=""display:block;"">" & vbCrLf))
            parser.AddParsedSubObject(__BuildControlRadMultiPageServerIpDetails())
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "</div>" & vbCrLf))
            CType(__ctrl, System.Web.UI.IParserAccessor).AddParsedSubObject(panel)
        End Sub

        <DebuggerNonUserCode()>
        Protected Overrides Sub FrameworkInitialize()
            MyBase.FrameworkInitialize()
            __BuildControlTree(Me)
        End Sub
    End Class
End Namespace
