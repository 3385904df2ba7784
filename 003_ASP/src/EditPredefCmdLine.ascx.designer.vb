Namespace ASP
    <System.Runtime.CompilerServices.CompilerGlobalScope()>
    Public Class interface_gamehosting_usercontrols_editpredefcmdline_ascx
        Inherits Global.Web.GameHosting.EditPredefCmdLine

        Private Shared __initialized As Boolean
        Private Shared __stringResource As Object

        <System.Diagnostics.DebuggerNonUserCode()>
        Public Sub New()
            Me.AppRelativeVirtualPath = "~/Interface/GameHosting/UserControls/EditPredefCmdLine.ascx"
            If Not __initialized Then
                __stringResource = Me.ReadStringResource()
                __initialized = True
            End If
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

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLabelDescription() As Global.TCAdmin.SDK.Web.UI.Label
            Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
            Me.LabelDescription = __ctrl
            __ctrl.SkinID = "Label"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "LabelDescription"
            __ctrl.EnableViewState = False
            __ctrl.Text = "Description:"
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlTextDescription() As Global.TCAdmin.SDK.Web.UI.TextBox
            Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.TextBox()
            Me.TextDescription = __ctrl
            __ctrl.SkinID = "TextBox"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "TextDescription"
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLabelCmdLine() As Global.TCAdmin.SDK.Web.UI.Label
            Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
            Me.LabelCmdLine = __ctrl
            __ctrl.SkinID = "Label"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "LabelCmdLine"
            __ctrl.EnableViewState = False
            __ctrl.Text = "Commandline:"
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlTextBoxCmdLine() As Global.TCAdmin.SDK.Web.UI.TextBox
            Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.TextBox()
            Me.TextBoxCmdLine = __ctrl
            __ctrl.SkinID = "TextBox"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "TextBoxCmdLine"
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("onfocus", "window.SelectedCommandLineField=this.id;")
            __ctrl.ToolTip = "Enter a predefined command line. You may use default and custom variables."
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlButtonApply() As Global.TCAdmin.SDK.Web.UI.Button
            Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.Button()
            Me.ButtonApply = __ctrl
            __ctrl.SkinID = "OKButton"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "ButtonApply"
            __ctrl.Text = "Apply"
            __ctrl.CommandName = "Update"
            __ctrl.AvailableInDemoMode = True
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlButtonDelete() As Global.TCAdmin.SDK.Web.UI.Button
            Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.Button()
            Me.ButtonDelete = __ctrl
            __ctrl.SkinID = "DeleteButton"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "ButtonDelete"
            __ctrl.Text = "Delete"
            __ctrl.CommandName = "Delete"
            __ctrl.AvailableInDemoMode = True
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlButtonCancel() As Global.TCAdmin.SDK.Web.UI.Button
            Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.Button()
            Me.ButtonCancel = __ctrl
            __ctrl.SkinID = "CancelButton"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "ButtonCancel"
            __ctrl.Text = "Cancel"
            __ctrl.CommandName = "Cancel"
            __ctrl.AvailableInDemoMode = True
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControlTree(ByVal __ctrl As interface_gamehosting_usercontrols_editpredefcmdline_ascx)
            Dim labelDescriptionControl As Global.TCAdmin.SDK.Web.UI.Label
            Dim textDescriptionControl As Global.TCAdmin.SDK.Web.UI.TextBox
            Dim labelCmdLineControl As Global.TCAdmin.SDK.Web.UI.Label
            Dim textBoxCmdLineControl As Global.TCAdmin.SDK.Web.UI.TextBox
            Dim buttonApplyControl, buttonDeleteControl, buttonCancelControl As Global.TCAdmin.SDK.Web.UI.Button
            Dim __parser As System.Web.UI.IParserAccessor = __ctrl
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "<table class=""Table GridEditItem"" cellpadding=""0"" cellspacing=""0"" border=""0"">" & vbCrLf & "    <tr>" & vbCrLf & "        <td class=""TCAdmin_VerticalSpacer"" colspan=""2"">" & vbCrLf & "        </td>" & vbCrLf & "    </tr>" & vbCrLf & "    <tr>" & vbCrLf & "        <td class=""FieldName"">"))
            labelDescriptionControl = Me.__BuildControlLabelDescription()
            __parser.AddParsedSubObject(labelDescriptionControl)
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("</td>" & vbCrLf & "        <td class=""FieldValue"">"))
            textDescriptionControl = Me.__BuildControlTextDescription()
            __parser.AddParsedSubObject(textDescriptionControl)
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("</td>" & vbCrLf & "    </tr>" & vbCrLf & "    <tr>" & vbCrLf & "        <td class=""FieldName"">"))
            labelCmdLineControl = Me.__BuildControlLabelCmdLine()
            __parser.AddParsedSubObject(labelCmdLineControl)
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("</td>" & vbCrLf & "        <td class=""FieldValue"">"))
            textBoxCmdLineControl = Me.__BuildControlTextBoxCmdLine()
            __parser.AddParsedSubObject(textBoxCmdLineControl)
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        </td>" & vbCrLf & "    </tr>" & vbCrLf & "    <tr>" & vbCrLf & "        <td colspan=""2"" class=""Centered"">" & vbCrLf & "            "))
            buttonApplyControl = Me.__BuildControlButtonApply()
            __parser.AddParsedSubObject(buttonApplyControl)
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "            "))
            buttonDeleteControl = Me.__BuildControlButtonDelete()
            __parser.AddParsedSubObject(buttonDeleteControl)
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "            "))
            buttonCancelControl = Me.__BuildControlButtonCancel()
            __parser.AddParsedSubObject(buttonCancelControl)
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "         </td>" & vbCrLf & "    </tr>" & vbCrLf & "    <tr>" & vbCrLf & "        <td class=""TCAdmin_VerticalSpacer"" colspan=""2"">" & vbCrLf & "        </td>" & vbCrLf & "    </tr>" & vbCrLf & "</table>" & vbCrLf))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Protected Overrides Sub FrameworkInitialize()
            MyBase.FrameworkInitialize()
            Me.SetStringResourcePointer(__stringResource, 0)
            Me.__BuildControlTree(Me)
        End Sub
    End Class
End Namespace
