Namespace ASP
    <System.Runtime.CompilerServices.CompilerGlobalScope()>
    Public Class interface_gamehosting_usercontrols_servicecmdlineparameters_ascx
        Inherits Global.Web.GameHosting.ServiceCmdLineParameters

        Private Shared __initialized As Boolean
        Private Shared __stringResource As Object

        <System.Diagnostics.DebuggerNonUserCode()>
        Public Sub New()
            Me.AppRelativeVirtualPath = "~/Interface/GameHosting/UserControls/ServiceCmdLineParameters.ascx"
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
        Private Function __BuildControlMessage1() As Global.TCAdmin.SDK.Web.UI.Message
            Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.Message()
            Me.Message1 = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "Message1"
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlFormViewer1() As interface_base_usercontrols_dynamicforms_formviewer_ascx
            Dim __ctrl As New interface_base_usercontrols_dynamicforms_formviewer_ascx()
            Me.FormViewer1 = __ctrl
            __ctrl.InitializeAsUserControl(Me.Page)
            __ctrl.ID = "FormViewer1"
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
            __ctrl.AvailableInDemoMode = False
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
        Private Sub __BuildControlTree(ByVal __ctrl As interface_gamehosting_usercontrols_servicecmdlineparameters_ascx)
            Dim messageControl As Global.TCAdmin.SDK.Web.UI.Message
            Dim formViewerControl As interface_base_usercontrols_dynamicforms_formviewer_ascx
            Dim buttonApplyControl, buttonCancelControl As Global.TCAdmin.SDK.Web.UI.Button
            Dim __parser As System.Web.UI.IParserAccessor = __ctrl
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "<table class=""GridEditItem"" cellpadding=""0"" cellspacing=""0"" border=""0"">" & vbCrLf & "    <tr>" & vbCrLf & "        <td class=""TCAdmin_VerticalSpacer"" colspan=""2"" align=""center"">" & vbCrLf & "            "))
            messageControl = Me.__BuildControlMessage1()
            __parser.AddParsedSubObject(messageControl)
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        </td>" & vbCrLf & "    </tr>" & vbCrLf & "    <tr>" & vbCrLf & "        <td class=""TCAdmin_VerticalSpacer"" colspan=""2"">" & vbCrLf & "            "))
            formViewerControl = Me.__BuildControlFormViewer1()
            __parser.AddParsedSubObject(formViewerControl)
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        </td>" & vbCrLf & "    </tr>" & vbCrLf & "    <tr>" & vbCrLf & "        <td colspan=""2"" class=""Centered"">" & vbCrLf & "            "))
            buttonApplyControl = Me.__BuildControlButtonApply()
            __parser.AddParsedSubObject(buttonApplyControl)
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "            "))
            buttonCancelControl = Me.__BuildControlButtonCancel()
            __parser.AddParsedSubObject(buttonCancelControl)
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "         </td>" & vbCrLf & "    </tr>" & vbCrLf & "    <tr>" & vbCrLf & "        <td class=""TCAdmin_VerticalSpacer"" colspan=""2"">" & vbCrLf & "        </td>" & vbCrLf & "    </tr>" & vbCrLf & "</table>"))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Protected Overrides Sub FrameworkInitialize()
            MyBase.FrameworkInitialize()
            Me.SetStringResourcePointer(__stringResource, 0)
            Me.__BuildControlTree(Me)
        End Sub
    End Class
End Namespace
