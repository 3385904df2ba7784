Imports Web.GameHosting
Namespace Global.ASP
    Partial Public Class interface_gamehosting_usercontrols_gamedetails_ascx
        Inherits Global.Web.GameHosting.GameDetails

        <DebuggerNonUserCode()>
        Private Function __BuildControlNumericTextBoxCustomPort7() As Global.TCAdmin.SDK.Web.UI.NumericTextBox
            Dim ctrl As Global.TCAdmin.SDK.Web.UI.NumericTextBox = New Global.TCAdmin.SDK.Web.UI.NumericTextBox()
            NumericTextBoxCustomPort7 = ctrl
            ctrl.SkinID = "NumericTextBoxUInt"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "NumericTextBoxCustomPort7"
            ctrl.EmptyMessage = "0"
            ctrl.ToolTip = "Use the custom ports for any additional ports you might need."
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlLabelCustomPort8() As Global.TCAdmin.SDK.Web.UI.Label
            Dim ctrl As Global.TCAdmin.SDK.Web.UI.Label = New Global.TCAdmin.SDK.Web.UI.Label()
            LabelCustomPort8 = ctrl
            ctrl.SkinID = "Label"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "LabelCustomPort8"
            ctrl.EnableViewState = False
            ctrl.Text = "Custom Port 8:"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlNumericTextBoxCustomPort8() As Global.TCAdmin.SDK.Web.UI.NumericTextBox
            Dim ctrl As Global.TCAdmin.SDK.Web.UI.NumericTextBox = New Global.TCAdmin.SDK.Web.UI.NumericTextBox()
            NumericTextBoxCustomPort8 = ctrl
            ctrl.SkinID = "NumericTextBoxUInt"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "NumericTextBoxCustomPort8"
            ctrl.EmptyMessage = "0"
            ctrl.ToolTip = "Use the custom ports for any additional ports you might need."
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlLabelCustomPort9() As Global.TCAdmin.SDK.Web.UI.Label
            Dim ctrl As Global.TCAdmin.SDK.Web.UI.Label = New Global.TCAdmin.SDK.Web.UI.Label()
            LabelCustomPort9 = ctrl
            ctrl.SkinID = "Label"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "LabelCustomPort9"
            ctrl.EnableViewState = False
            ctrl.Text = "Custom Port 9:"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlNumericTextBoxCustomPort9() As Global.TCAdmin.SDK.Web.UI.NumericTextBox
            Dim ctrl As Global.TCAdmin.SDK.Web.UI.NumericTextBox = New Global.TCAdmin.SDK.Web.UI.NumericTextBox()
            NumericTextBoxCustomPort9 = ctrl
            ctrl.SkinID = "NumericTextBoxUInt"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "NumericTextBoxCustomPort9"
            ctrl.EmptyMessage = "0"
            ctrl.ToolTip = "Use the custom ports for any additional ports you might need."
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlLabelCustomPort10() As Global.TCAdmin.SDK.Web.UI.Label
            Dim ctrl As Global.TCAdmin.SDK.Web.UI.Label = New Global.TCAdmin.SDK.Web.UI.Label()
            LabelCustomPort10 = ctrl
            ctrl.SkinID = "Label"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "LabelCustomPort10"
            ctrl.EnableViewState = False
            ctrl.Text = "Custom Port 10:"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlNumericTextBoxCustomPort10() As Global.TCAdmin.SDK.Web.UI.NumericTextBox
            Dim ctrl As Global.TCAdmin.SDK.Web.UI.NumericTextBox = New Global.TCAdmin.SDK.Web.UI.NumericTextBox()
            NumericTextBoxCustomPort10 = ctrl
            ctrl.SkinID = "NumericTextBoxUInt"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "NumericTextBoxCustomPort10"
            ctrl.EmptyMessage = "0"
            ctrl.ToolTip = "Use the custom ports for any additional ports you might need."
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlLabelPortIncrement() As Global.TCAdmin.SDK.Web.UI.Label
            Dim ctrl As Global.TCAdmin.SDK.Web.UI.Label = New Global.TCAdmin.SDK.Web.UI.Label()
            LabelPortIncrement = ctrl
            ctrl.SkinID = "Label"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "LabelPortIncrement"
            ctrl.EnableViewState = False
            ctrl.Text = "Port Increment:"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlNumericTextBoxGamePortIncrement() As Global.TCAdmin.SDK.Web.UI.NumericTextBox
            Dim ctrl As Global.TCAdmin.SDK.Web.UI.NumericTextBox = New Global.TCAdmin.SDK.Web.UI.NumericTextBox()
            NumericTextBoxGamePortIncrement = ctrl
            ctrl.SkinID = "NumericTextBoxUInt"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "NumericTextBoxGamePortIncrement"
            ctrl.EmptyMessage = "1"
            ctrl.ToolTip = "The value added to the default ports if they are not available."
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlLabelPortExpressionVariables() As Global.TCAdmin.SDK.Web.UI.Label
            Dim ctrl As Global.TCAdmin.SDK.Web.UI.Label = New Global.TCAdmin.SDK.Web.UI.Label()
            LabelPortExpressionVariables = ctrl
            ctrl.SkinID = "Label"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "LabelPortExpressionVariables"
            ctrl.EnableViewState = False
            ctrl.Text = "Variables:"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlPortExpressionVariables() As interface_gamehosting_usercontrols_objectselection_variables_ascx
            Dim ctrl As interface_gamehosting_usercontrols_objectselection_variables_ascx = New interface_gamehosting_usercontrols_objectselection_variables_ascx()
            PortExpressionVariables = ctrl
            ctrl.InitializeAsUserControl(Me.Page)
            ctrl.ID = "PortExpressionVariables"
            ctrl.ToolTip = "Variables that can be used to create the port expressions. Choose a variable and click on Insert. The variable will be inserted into the selected field."
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlHyperLinkInsertPortExpressions() As Global.TCAdmin.SDK.Web.UI.HyperLink
            Dim ctrl As Global.TCAdmin.SDK.Web.UI.HyperLink = New Global.TCAdmin.SDK.Web.UI.HyperLink()
            HyperLinkInsertPortExpressions = ctrl
            ctrl.SkinID = "HyperLinkCommand"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "HyperLinkInsertPortExpressions"
            Dim parser As System.Web.UI.IParserAccessor = ctrl
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl("[ Insert ]"))
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlLabelQueryPortExpression() As Global.TCAdmin.SDK.Web.UI.Label
            Dim ctrl As Global.TCAdmin.SDK.Web.UI.Label = New Global.TCAdmin.SDK.Web.UI.Label()
            LabelQueryPortExpression = ctrl
            ctrl.SkinID = "Label"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "LabelQueryPortExpression"
            ctrl.EnableViewState = False
            ctrl.Text = "Query Port Expression:"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlTextBoxQueryPortExpression() As Global.TCAdmin.SDK.Web.UI.TextBox
            Dim ctrl As Global.TCAdmin.SDK.Web.UI.TextBox = New Global.TCAdmin.SDK.Web.UI.TextBox()
            TextBoxQueryPortExpression = ctrl
            ctrl.SkinID = "TextBox"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "TextBoxQueryPortExpression"
            ctrl.MaxLength = 255
            CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("onfocus", "window.SelectedExpressionField=this.id")
            ctrl.ToolTip = "An expression used to generate the query port. For example $[Service.GamePort] + 10."
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlLabelRConPortExpression() As Global.TCAdmin.SDK.Web.UI.Label
            Dim ctrl As Global.TCAdmin.SDK.Web.UI.Label = New Global.TCAdmin.SDK.Web.UI.Label()
            LabelRConPortExpression = ctrl
            ctrl.SkinID = "Label"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "LabelRConPortExpression"
            ctrl.EnableViewState = False
            ctrl.Text = "RCon Port Expression:"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlTextBoxRConPortExpression() As Global.TCAdmin.SDK.Web.UI.TextBox
            Dim ctrl As Global.TCAdmin.SDK.Web.UI.TextBox = New Global.TCAdmin.SDK.Web.UI.TextBox()
            TextBoxRConPortExpression = ctrl
            ctrl.SkinID = "TextBox"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "TextBoxRConPortExpression"
            ctrl.MaxLength = 255
            CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("onfocus", "window.SelectedExpressionField=this.id")
            ctrl.ToolTip = "An expression used to generate the rcon port. For example $[Service.GamePort] + 10."
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlLabelCustomPort1Expression() As Global.TCAdmin.SDK.Web.UI.Label
            Dim ctrl As Global.TCAdmin.SDK.Web.UI.Label = New Global.TCAdmin.SDK.Web.UI.Label()
            LabelCustomPort1Expression = ctrl
            ctrl.SkinID = "Label"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "LabelCustomPort1Expression"
            ctrl.EnableViewState = False
            ctrl.Text = "Custom Port 1 Expression:"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlTextBoxCustomPort1Expression() As Global.TCAdmin.SDK.Web.UI.TextBox
            Dim ctrl As Global.TCAdmin.SDK.Web.UI.TextBox = New Global.TCAdmin.SDK.Web.UI.TextBox()
            TextBoxCustomPort1Expression = ctrl
            ctrl.SkinID = "TextBox"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "TextBoxCustomPort1Expression"
            ctrl.MaxLength = 255
            CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("onfocus", "window.SelectedExpressionField=this.id")
            ctrl.ToolTip = "Use the custom port expressions for any additional ports that require a special formula."
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlLabelCustomPort2Expression() As Global.TCAdmin.SDK.Web.UI.Label
            Dim ctrl As Global.TCAdmin.SDK.Web.UI.Label = New Global.TCAdmin.SDK.Web.UI.Label()
            LabelCustomPort2Expression = ctrl
            ctrl.SkinID = "Label"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "LabelCustomPort2Expression"
            ctrl.EnableViewState = False
            ctrl.Text = "Custom Port 2 Expression:"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlTextBoxCustomPort2Expression() As Global.TCAdmin.SDK.Web.UI.TextBox
            Dim ctrl As Global.TCAdmin.SDK.Web.UI.TextBox = New Global.TCAdmin.SDK.Web.UI.TextBox()
            TextBoxCustomPort2Expression = ctrl
            ctrl.SkinID = "TextBox"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "TextBoxCustomPort2Expression"
            ctrl.MaxLength = 255
            CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("onfocus", "window.SelectedExpressionField=this.id")
            ctrl.ToolTip = "Use the custom port expressions for any additional ports that require a special formula."
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlLabelCustomPort3Expression() As Global.TCAdmin.SDK.Web.UI.Label
            Dim ctrl As Global.TCAdmin.SDK.Web.UI.Label = New Global.TCAdmin.SDK.Web.UI.Label()
            LabelCustomPort3Expression = ctrl
            ctrl.SkinID = "Label"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "LabelCustomPort3Expression"
            ctrl.EnableViewState = False
            ctrl.Text = "Custom Port 3 Expression:"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlTextBoxCustomPort3Expression() As Global.TCAdmin.SDK.Web.UI.TextBox
            Dim ctrl As Global.TCAdmin.SDK.Web.UI.TextBox = New Global.TCAdmin.SDK.Web.UI.TextBox()
            TextBoxCustomPort3Expression = ctrl
            ctrl.SkinID = "TextBox"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "TextBoxCustomPort3Expression"
            ctrl.MaxLength = 255
            CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("onfocus", "window.SelectedExpressionField=this.id")
            ctrl.ToolTip = "Use the custom port expressions for any additional ports that require a special formula."
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlLabelCustomPort4Expression() As Global.TCAdmin.SDK.Web.UI.Label
            Dim ctrl As Global.TCAdmin.SDK.Web.UI.Label = New Global.TCAdmin.SDK.Web.UI.Label()
            LabelCustomPort4Expression = ctrl
            ctrl.SkinID = "Label"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "LabelCustomPort4Expression"
            ctrl.EnableViewState = False
            ctrl.Text = "Custom Port 4 Expression:"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlTextBoxCustomPort4Expression() As Global.TCAdmin.SDK.Web.UI.TextBox
            Dim ctrl As Global.TCAdmin.SDK.Web.UI.TextBox = New Global.TCAdmin.SDK.Web.UI.TextBox()
            TextBoxCustomPort4Expression = ctrl
            ctrl.SkinID = "TextBox"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "TextBoxCustomPort4Expression"
            ctrl.MaxLength = 255
            CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("onfocus", "window.SelectedExpressionField=this.id")
            ctrl.ToolTip = "Use the custom port expressions for any additional ports that require a special formula."
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlLabelCustomPort5Expression() As Global.TCAdmin.SDK.Web.UI.Label
            Dim ctrl As Global.TCAdmin.SDK.Web.UI.Label = New Global.TCAdmin.SDK.Web.UI.Label()
            LabelCustomPort5Expression = ctrl
            ctrl.SkinID = "Label"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "LabelCustomPort5Expression"
            ctrl.EnableViewState = False
            ctrl.Text = "Custom Port 5 Expression:"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlTextBoxCustomPort5Expression() As Global.TCAdmin.SDK.Web.UI.TextBox
            Dim ctrl As Global.TCAdmin.SDK.Web.UI.TextBox = New Global.TCAdmin.SDK.Web.UI.TextBox()
            TextBoxCustomPort5Expression = ctrl
            ctrl.SkinID = "TextBox"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "TextBoxCustomPort5Expression"
            ctrl.MaxLength = 255
            CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("onfocus", "window.SelectedExpressionField=this.id")
            ctrl.ToolTip = "Use the custom port expressions for any additional ports that require a special formula."
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlLabelCustomPort6Expression() As Global.TCAdmin.SDK.Web.UI.Label
            Dim ctrl As Global.TCAdmin.SDK.Web.UI.Label = New Global.TCAdmin.SDK.Web.UI.Label()
            LabelCustomPort6Expression = ctrl
            ctrl.SkinID = "Label"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "LabelCustomPort6Expression"
            ctrl.EnableViewState = False
            ctrl.Text = "Custom Port 6 Expression:"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlTextBoxCustomPort6Expression() As Global.TCAdmin.SDK.Web.UI.TextBox
            Dim ctrl As Global.TCAdmin.SDK.Web.UI.TextBox = New Global.TCAdmin.SDK.Web.UI.TextBox()
            TextBoxCustomPort6Expression = ctrl
            ctrl.SkinID = "TextBox"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "TextBoxCustomPort6Expression"
            ctrl.MaxLength = 255
            CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("onfocus", "window.SelectedExpressionField=this.id")
            ctrl.ToolTip = "Use the custom port expressions for any additional ports that require a special formula."
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlLabelCustomPort7Expression() As Global.TCAdmin.SDK.Web.UI.Label
            Dim ctrl As Global.TCAdmin.SDK.Web.UI.Label = New Global.TCAdmin.SDK.Web.UI.Label()
            LabelCustomPort7Expression = ctrl
            ctrl.SkinID = "Label"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "LabelCustomPort7Expression"
            ctrl.EnableViewState = False
            ctrl.Text = "Custom Port 7 Expression:"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlTextBoxCustomPort7Expression() As Global.TCAdmin.SDK.Web.UI.TextBox
            Dim ctrl As Global.TCAdmin.SDK.Web.UI.TextBox = New Global.TCAdmin.SDK.Web.UI.TextBox()
            TextBoxCustomPort7Expression = ctrl
            ctrl.SkinID = "TextBox"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "TextBoxCustomPort7Expression"
            ctrl.MaxLength = 255
            CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("onfocus", "window.SelectedExpressionField=this.id")
            ctrl.ToolTip = "Use the custom port expressions for any additional ports that require a special formula."
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlLabelCustomPort8Expression() As Global.TCAdmin.SDK.Web.UI.Label
            Dim ctrl As Global.TCAdmin.SDK.Web.UI.Label = New Global.TCAdmin.SDK.Web.UI.Label()
            LabelCustomPort8Expression = ctrl
            ctrl.SkinID = "Label"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "LabelCustomPort8Expression"
            ctrl.EnableViewState = False
            ctrl.Text = "Custom Port 8 Expression:"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlTextBoxCustomPort8Expression() As Global.TCAdmin.SDK.Web.UI.TextBox
            Dim ctrl As Global.TCAdmin.SDK.Web.UI.TextBox = New Global.TCAdmin.SDK.Web.UI.TextBox()
            TextBoxCustomPort8Expression = ctrl
            ctrl.SkinID = "TextBox"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "TextBoxCustomPort8Expression"
            ctrl.MaxLength = 255
            CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("onfocus", "window.SelectedExpressionField=this.id")
            ctrl.ToolTip = "Use the custom port expressions for any additional ports that require a special formula."
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlLabelCustomPort9Expression() As Global.TCAdmin.SDK.Web.UI.Label
            Dim ctrl As Global.TCAdmin.SDK.Web.UI.Label = New Global.TCAdmin.SDK.Web.UI.Label()
            LabelCustomPort9Expression = ctrl
            ctrl.SkinID = "Label"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "LabelCustomPort9Expression"
            ctrl.EnableViewState = False
            ctrl.Text = "Custom Port 9 Expression:"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlTextBoxCustomPort9Expression() As Global.TCAdmin.SDK.Web.UI.TextBox
            Dim ctrl As Global.TCAdmin.SDK.Web.UI.TextBox = New Global.TCAdmin.SDK.Web.UI.TextBox()
            TextBoxCustomPort9Expression = ctrl
            ctrl.SkinID = "TextBox"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "TextBoxCustomPort9Expression"
            ctrl.MaxLength = 255
            CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("onfocus", "window.SelectedExpressionField=this.id")
            ctrl.ToolTip = "Use the custom port expressions for any additional ports that require a special formula."
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlLabelCustomPort10Expression() As Global.TCAdmin.SDK.Web.UI.Label
            Dim ctrl As Global.TCAdmin.SDK.Web.UI.Label = New Global.TCAdmin.SDK.Web.UI.Label()
            LabelCustomPort10Expression = ctrl
            ctrl.SkinID = "Label"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "LabelCustomPort10Expression"
            ctrl.EnableViewState = False
            ctrl.Text = "Custom Port 10 Expression:"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlTextBoxCustomPort10Expression() As Global.TCAdmin.SDK.Web.UI.TextBox
            Dim ctrl As Global.TCAdmin.SDK.Web.UI.TextBox = New Global.TCAdmin.SDK.Web.UI.TextBox()
            TextBoxCustomPort10Expression = ctrl
            ctrl.SkinID = "TextBox"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "TextBoxCustomPort10Expression"
            ctrl.MaxLength = 255
            CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("onfocus", "window.SelectedExpressionField=this.id")
            ctrl.ToolTip = "Use the custom port expressions for any additional ports that require a special formula."
            Return ctrl
        End Function
    End Class
End Namespace
