' Builds the fixed child controls of a user control that offers two options for an IP address:
' whether new game servers and whether new voice servers may use it. FrameworkInitialize runs the
' base setup and then __BuildControlTree. That method creates the two checkboxes, stores each in a
' field of the base class and adds them as children in a fixed order. It then registers a render
' delegate that writes table rows around each checkbox, finding them by child index.
Namespace ASP
    <System.Runtime.CompilerServices.CompilerGlobalScope()>
    Public Class interface_gamehosting_usercontrols_serveripdetails_ascx
        Inherits Web.GameHosting.ServerIpDetails

        ''' <summary>
        ''' Shared across all instances and set to True on the first construction. Nothing else in
        ''' this class reads it.
        ''' </summary>
        Private Shared __initialized As Boolean

        <System.Diagnostics.DebuggerNonUserCode()>
        Public Sub New()
            ' Relative URLs inside the control are resolved against this virtual path.
            Me.AppRelativeVirtualPath = "~/Interface/GameHosting/UserControls/ServerIpDetails.ascx"
            If Not __initialized Then
                __initialized = True
            End If
        End Sub

        ''' <summary>
        ''' CType throws InvalidCastException if the context's profile is some other profile type.
        ''' </summary>
        Protected ReadOnly Property Profile As System.Web.Profile.DefaultProfile
            Get
                Return CType(Me.Context.Profile, System.Web.Profile.DefaultProfile)
            End Get
        End Property

        ''' <summary>
        ''' Returning False turns off automatic wiring of handlers by method name, such as
        ''' Page_Load. Handlers must be attached explicitly.
        ''' </summary>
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

        ''' <summary>
        ''' SkinID is set before ApplyStyleSheetSkin so the page's "CheckBox" skin is applied first.
        ''' Text and ToolTip are set afterwards, so they override anything the skin supplies. The
        ''' field is assigned first, so base-class code holds the same instance that gets configured
        ''' and added.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlCheckBoxUseNewGameServers() As Global.TCAdmin.SDK.Web.UI.CheckBox
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.CheckBox()
            Me.CheckBoxUseNewGameServers = ctrl
            ctrl.SkinID = "CheckBox"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "CheckBoxUseNewGameServers"
            ctrl.Text = "Use for new game servers"
            ctrl.ToolTip = "Allow new game servers to use this IP address."
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlCheckBoxUseNewVoiceServers() As Global.TCAdmin.SDK.Web.UI.CheckBox
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.CheckBox()
            Me.CheckBoxUseNewVoiceServers = ctrl
            ctrl.SkinID = "CheckBox"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "CheckBoxUseNewVoiceServers"
            ctrl.Text = "Use for new voice servers"
            ctrl.ToolTip = "Allow new voice servers to use this IP address."
            Return ctrl
        End Function

        ''' <summary>
        ''' The order of AddParsedSubObject fixes the child indexes: the game checkbox is at 0 and
        ''' the voice checkbox at 1. __Render__control1 depends on these indexes, so swapping the
        ''' two calls swaps the rows. With a render delegate set, children are rendered only where
        ''' the delegate calls RenderControl.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControlTree(ByVal __ctrl As interface_gamehosting_usercontrols_serveripdetails_ascx)
            Dim gameServersCheckBox As Global.TCAdmin.SDK.Web.UI.CheckBox = __BuildControlCheckBoxUseNewGameServers()
            Dim voiceServersCheckBox As Global.TCAdmin.SDK.Web.UI.CheckBox
            Dim parser As System.Web.UI.IParserAccessor = __ctrl
            parser.AddParsedSubObject(gameServersCheckBox)
            voiceServersCheckBox = __BuildControlCheckBoxUseNewVoiceServers()
            parser.AddParsedSubObject(voiceServersCheckBox)
            __ctrl.SetRenderMethodDelegate(New System.Web.UI.RenderMethod(AddressOf __Render__control1))
        End Sub

        ''' <summary>
        ''' Outside design mode only bare &lt;tr&gt; rows are written, so the host markup must
        ''' supply the enclosing table. The &lt;table&gt; wrapper appears only in the designer. Each
        ''' row leaves the FieldName cell empty and puts the checkbox in the FieldValue cell.
        ''' </summary>
        Private Sub __Render__control1(ByVal __w As System.Web.UI.HtmlTextWriter, ByVal parameterContainer As System.Web.UI.Control)
            If Me.DesignMode Then
                __w.Write(vbCrLf & "<table>" & vbCrLf & "    ")
            End If
            __w.Write(vbCrLf & "    <tr>" & vbCrLf & "        <td class=""FieldName"">" & vbCrLf & vbCrLf & "        </td>" & vbCrLf & "        <td class=""FieldValue"">" & vbCrLf & "            ")
            parameterContainer.Controls(0).RenderControl(__w)
            __w.Write(vbCrLf & "        </td>" & vbCrLf & "    </tr>" & vbCrLf & "    <tr>" & vbCrLf & "        <td class=""FieldName"">" & vbCrLf & vbCrLf & "        </td>" & vbCrLf & "        <td class=""FieldValue"">" & vbCrLf & "            ")
            parameterContainer.Controls(1).RenderControl(__w)
            __w.Write(vbCrLf & "        </td>" & vbCrLf & "    </tr>" & vbCrLf & "    ")
            If Me.DesignMode Then
                __w.Write(vbCrLf & "</table>" & vbCrLf)
            End If
        End Sub

        ''' <summary>
        ''' The base initialization runs before the tree is built, so the checkbox fields are set
        ''' before any later lifecycle event of the base class runs.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Protected Overrides Sub FrameworkInitialize()
            MyBase.FrameworkInitialize()
            __BuildControlTree(Me)
        End Sub
    End Class
End Namespace
