Option Strict On
Option Explicit On


Namespace ASP

    <System.Runtime.CompilerServices.CompilerGlobalScope()>
    Public Class interface_gamehosting_usercontrols_servicecmdlineparameterscustom_ascx
        Inherits Global.Web.GameHosting.ServiceCmdLineParametersCustom

        Private Shared __initialized As Boolean

        <DebuggerNonUserCode()>
        Public Sub New()
            Me.AppRelativeVirtualPath = "~/Interface/GameHosting/UserControls/ServiceCmdLineParametersCustom.ascx"
            If Not __initialized Then
                __initialized = True
            End If
        End Sub

        Protected ReadOnly Property Profile As System.Web.Profile.DefaultProfile
            Get
                Return CType(Me.Context.Profile, System.Web.Profile.DefaultProfile)
            End Get
        End Property

        Protected Overrides ReadOnly Property SupportAutoEvents As Boolean
            Get
                Return False
            End Get
        End Property

        Protected ReadOnly Property ApplicationInstance As global_asax
            Get
                Return CType(Me.Context.ApplicationInstance, global_asax)
            End Get
        End Property

        <DebuggerNonUserCode()>
        Private Function __BuildControlMessage1() As Global.TCAdmin.SDK.Web.UI.Message
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Message()
            Message1 = ctrl
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "Message1"
            ctrl.UseToolTip = True
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlLabelDescription() As Global.TCAdmin.SDK.Web.UI.Label
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
            LabelDescription = ctrl
            ctrl.SkinID = "Label"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "LabelDescription"
            ctrl.EnableViewState = False
            ctrl.Text = "Description:"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlTextBoxDescription() As Global.TCAdmin.SDK.Web.UI.TextBox
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.TextBox()
            TextBoxDescription = ctrl
            ctrl.SkinID = "TextBox"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "TextBoxDescription"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlFormViewer1() As interface_base_usercontrols_dynamicforms_formviewer_ascx
            Dim ctrl As New interface_base_usercontrols_dynamicforms_formviewer_ascx()
            FormViewer1 = ctrl
            ctrl.InitializeAsUserControl(Me.Page)
            ctrl.ID = "FormViewer1"
            ctrl.EnableSelection = True
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlPanelMessageTarget() As System.Web.UI.HtmlControls.HtmlGenericControl
            Dim ctrl As New System.Web.UI.HtmlControls.HtmlGenericControl("span")
            PanelMessageTarget = ctrl
            ctrl.ID = "PanelMessageTarget"
            CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "width:0px;")
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlButtonPreview() As Global.TCAdmin.SDK.Web.UI.Button
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Button()
            ButtonPreview = ctrl
            ctrl.SkinID = "NormalButton"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "ButtonPreview"
            ctrl.Text = "Preview"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlButtonApply() As Global.TCAdmin.SDK.Web.UI.Button
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Button()
            ButtonApply = ctrl
            ctrl.SkinID = "SaveButton"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "ButtonApply"
            ctrl.Text = "Save"
            ctrl.CommandName = "Update"
            ctrl.AvailableInDemoMode = False
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlButtonDelete() As Global.TCAdmin.SDK.Web.UI.Button
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Button()
            ButtonDelete = ctrl
            ctrl.SkinID = "DeleteButton"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "ButtonDelete"
            ctrl.Text = "Delete"
            ctrl.CommandName = "Delete"
            ctrl.AvailableInDemoMode = True
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlButtonCancel() As Global.TCAdmin.SDK.Web.UI.Button
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Button()
            ButtonCancel = ctrl
            ctrl.SkinID = "CancelButton"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "ButtonCancel"
            ctrl.Text = "Cancel"
            ctrl.CommandName = "Cancel"
            ctrl.AvailableInDemoMode = True
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControlTree(ByVal __ctrl As interface_gamehosting_usercontrols_servicecmdlineparameterscustom_ascx)
            Dim messageControl As Global.TCAdmin.SDK.Web.UI.Message
            Dim labelControl As Global.TCAdmin.SDK.Web.UI.Label
            Dim textBoxControl As Global.TCAdmin.SDK.Web.UI.TextBox
            Dim formViewerControl As interface_base_usercontrols_dynamicforms_formviewer_ascx
            Dim messageTargetControl As System.Web.UI.HtmlControls.HtmlGenericControl
            Dim previewButton, applyButton, deleteButton, cancelButton As Global.TCAdmin.SDK.Web.UI.Button
            Dim parser As System.Web.UI.IParserAccessor = __ctrl
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "<table class=""Table GridEditItem"" cellpadding=""0"" cellspacing=""0"" border=""0"">" & vbCrLf & "    <tr>" & vbCrLf & "        <td class=""TCAdmin_VerticalSpacer"" colspan=""2"" align=""center"">" & vbCrLf & "            "))
            messageControl = __BuildControlMessage1()
            parser.AddParsedSubObject(messageControl)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        </td>" & vbCrLf & "    </tr>" & vbCrLf & "    <tr>" & vbCrLf & "        <td class=""FieldName"">"))
            labelControl = __BuildControlLabelDescription()
            parser.AddParsedSubObject(labelControl)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl("</td>" & vbCrLf & "        <td class=""FieldValue"">"))
            textBoxControl = __BuildControlTextBoxDescription()
            parser.AddParsedSubObject(textBoxControl)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl("</td>" & vbCrLf & "    </tr>" & vbCrLf & "    <tr>" & vbCrLf & "        <td class=""TCAdmin_VerticalSpacer"" colspan=""2"">" & vbCrLf & "            "))
            formViewerControl = __BuildControlFormViewer1()
            parser.AddParsedSubObject(formViewerControl)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        </td>" & vbCrLf & "    </tr>" & vbCrLf & "    <tr>" & vbCrLf & "        <td colspan=""2"" class=""Centered"">" & vbCrLf & "            "))
            messageTargetControl = __BuildControlPanelMessageTarget()
            parser.AddParsedSubObject(messageTargetControl)
            previewButton = __BuildControlButtonPreview()
            parser.AddParsedSubObject(previewButton)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "            "))
            applyButton = __BuildControlButtonApply()
            parser.AddParsedSubObject(applyButton)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "            "))
            deleteButton = __BuildControlButtonDelete()
            parser.AddParsedSubObject(deleteButton)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "            "))
            cancelButton = __BuildControlButtonCancel()
            parser.AddParsedSubObject(cancelButton)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "         </td>" & vbCrLf & "    </tr>" & vbCrLf & "    <tr>" & vbCrLf & "        <td class=""TCAdmin_VerticalSpacer"" colspan=""2"">" & vbCrLf & "        </td>" & vbCrLf & "    </tr>" & vbCrLf & "</table>"))
        End Sub

        <DebuggerNonUserCode()>
        Protected Overrides Sub FrameworkInitialize()
            MyBase.FrameworkInitialize()
            __BuildControlTree(Me)
        End Sub

    End Class
End Namespace
