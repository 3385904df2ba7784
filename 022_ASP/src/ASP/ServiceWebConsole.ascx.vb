' Builds the fixed child controls of a user control that shows a web console split into two
' stacked panes. The top pane holds a scrolling output iframe and the bottom pane, fixed at 50
' pixels high, holds a non-scrolling input iframe. FrameworkInitialize calls __BuildControlTree,
' which asks for the splitter. The splitter builder in turn builds its two panes, and each pane
' builder builds its iframe. Every builder stores its control in a field of the base class and
' nests children through IParserAccessor. Both iframes start with an empty src, so this code gives
' them no page to load. No render delegate is set, so children render in the order they were
' added.
Namespace ASP
    <System.Runtime.CompilerServices.CompilerGlobalScope()>
    Public Class interface_gamehosting_usercontrols_servicewebconsole_ascx
        Inherits Web.GameHosting.ServiceWebConsole1

        ''' <summary>
        ''' Shared across all instances and set to True on the first construction. Nothing else in
        ''' this class reads it.
        ''' </summary>
        Private Shared __initialized As Boolean

        <System.Diagnostics.DebuggerNonUserCode()>
        Public Sub New()
            ' Relative URLs inside the control are resolved against this virtual path.
            Me.AppRelativeVirtualPath = "~/Interface/GameHosting/UserControls/ServiceWebConsole.ascx"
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
        ''' False means handlers such as Page_Load are not wired by name and must be attached
        ''' explicitly.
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
        ''' The attributes are set through IAttributeAccessor and are written to the tag as given.
        ''' The iframe fills its pane without a border and, unlike the input frame, allows
        ''' scrolling.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlIFrameOutput() As System.Web.UI.HtmlControls.HtmlGenericControl
            Dim ctrl As New System.Web.UI.HtmlControls.HtmlGenericControl("iframe")
            Me.IFrameOutput = ctrl
            DirectCast(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("src", "")
            DirectCast(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "height:100%;width:100%;border:0;")
            ctrl.ID = "IFrameOutput"
            DirectCast(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("scrolling", "yes")
            Return ctrl
        End Function

        ''' <summary>
        ''' No height is set here, unlike the bottom pane's 50 pixels. Pane scrolling is None, so
        ''' only the iframe inside it scrolls.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRadPaneTop() As Global.Telerik.Web.UI.RadPane
            Dim ctrl As New Global.Telerik.Web.UI.RadPane()
            Me.RadPaneTop = ctrl
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "RadPaneTop"
            ctrl.BorderWidth = New System.Web.UI.WebControls.Unit(0.0, System.Web.UI.WebControls.UnitType.Pixel)
            ctrl.Scrolling = Global.Telerik.Web.UI.SplitterPaneScrolling.None
            Dim parser As System.Web.UI.IParserAccessor = ctrl
            ' The whitespace literals keep the markup's line breaks. They also put the iframe at
            ' child index 1 of the pane, not 0.
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        "))
            Dim frame As System.Web.UI.HtmlControls.HtmlGenericControl = __BuildControlIFrameOutput()
            parser.AddParsedSubObject(frame)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    "))
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlIFrameInput() As System.Web.UI.HtmlControls.HtmlGenericControl
            Dim ctrl As New System.Web.UI.HtmlControls.HtmlGenericControl("iframe")
            Me.IFrameInput = ctrl
            DirectCast(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("src", "")
            DirectCast(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "height:100%;width:100%;border:0;")
            ctrl.ID = "IFrameInput"
            DirectCast(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("scrolling", "no")
            Return ctrl
        End Function

        ''' <summary>
        ''' The pane is fixed at 50 pixels high and has no border. Its scrolling is turned off, as
        ''' is the scrolling of its iframe.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRadPaneBottom() As Global.Telerik.Web.UI.RadPane
            Dim ctrl As New Global.Telerik.Web.UI.RadPane()
            Me.RadPaneBottom = ctrl
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "RadPaneBottom"
            ctrl.Height = New System.Web.UI.WebControls.Unit(50.0, System.Web.UI.WebControls.UnitType.Pixel)
            ctrl.BorderWidth = New System.Web.UI.WebControls.Unit(0.0, System.Web.UI.WebControls.UnitType.Pixel)
            ctrl.Scrolling = Global.Telerik.Web.UI.SplitterPaneScrolling.None
            Dim parser As System.Web.UI.IParserAccessor = ctrl
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        "))
            Dim frame As System.Web.UI.HtmlControls.HtmlGenericControl = __BuildControlIFrameInput()
            parser.AddParsedSubObject(frame)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    "))
            Return ctrl
        End Function

        ''' <summary>
        ''' Horizontal orientation stacks the panes top over bottom. At 100% height and width the
        ''' splitter fills its container, and ResizeWithBrowserWindow makes it lay out again when
        ''' the window size changes. AdjacentPane means dragging the split bar resizes only the two
        ''' panes next to it.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRadSplitter1() As Global.Telerik.Web.UI.RadSplitter
            Dim ctrl As New Global.Telerik.Web.UI.RadSplitter()
            Me.RadSplitter1 = ctrl
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "RadSplitter1"
            ctrl.Orientation = System.Web.UI.WebControls.Orientation.Horizontal
            ctrl.Height = New System.Web.UI.WebControls.Unit(100.0, System.Web.UI.WebControls.UnitType.Percentage)
            ctrl.Width = New System.Web.UI.WebControls.Unit(100.0, System.Web.UI.WebControls.UnitType.Percentage)
            ctrl.ResizeMode = Global.Telerik.Web.UI.SplitterResizeMode.AdjacentPane
            ctrl.ResizeWithBrowserWindow = True
            ctrl.BorderSize = 0
            Dim parser As System.Web.UI.IParserAccessor = ctrl
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    "))
            ' Adding the top pane before the bottom pane sets their vertical order. Reversing
            ' these calls would put the input pane on top.
            Dim topPane As Global.Telerik.Web.UI.RadPane = __BuildControlRadPaneTop()
            parser.AddParsedSubObject(topPane)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    "))
            Dim bottomPane As Global.Telerik.Web.UI.RadPane = __BuildControlRadPaneBottom()
            parser.AddParsedSubObject(bottomPane)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf))
            Return ctrl
        End Function

        ''' <summary>
        ''' The splitter is the only child added directly to this control. Everything else sits
        ''' inside it.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControlTree(ByVal __ctrl As interface_gamehosting_usercontrols_servicewebconsole_ascx)
            Dim splitter As Global.Telerik.Web.UI.RadSplitter = __BuildControlRadSplitter1()
            Dim parser As System.Web.UI.IParserAccessor = __ctrl
            parser.AddParsedSubObject(splitter)
        End Sub

        ''' <summary>
        ''' The base initialization runs first, then the whole splitter tree is built, so the pane
        ''' and iframe fields are populated before later lifecycle events.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Protected Overrides Sub FrameworkInitialize()
            MyBase.FrameworkInitialize()
            __BuildControlTree(Me)
        End Sub
    End Class
End Namespace
