' Four user controls for grid columns build their child controls in code instead of from parsed
' markup, and a factory class at the end creates each one. When the page framework initializes a
' control, FrameworkInitialize calls the base first and then __BuildControlTree. That method calls
' one builder function per child and adds each result through IParserAccessor.AddParsedSubObject,
' so the call order is the render order. Each builder stores its control in an inherited field,
' which lets the base classes in Web.Base reach the same objects. During data binding, handlers
' read "ServiceId" from the current data item into a hidden field or into the command argument of
' the Start, Restart and Stop link buttons.
Option Strict Off
Option Explicit On

Imports System
Imports System.CodeDom.Compiler
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web
Imports System.Web.Caching
Imports System.Web.Profile
Imports System.Web.Security
Imports System.Web.SessionState
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Web.UI.WebControls.WebParts
Imports System.Web.UI.HtmlControls
Imports System.Text


Namespace ASP
  
    ''' <summary>
    ''' Grid cell showing a service's status: a status label, a hidden field that receives the
    ''' service id at bind time, and a second hidden field that nothing in this class fills.
    ''' </summary>
    <System.Runtime.CompilerServices.CompilerGlobalScope()> _
    Public Class interface_base_usercontrols_grid_gridcolumns_servicestatus_ascx
        Inherits Global.Web.Base.ServiceStatus
        
        ''' <summary>
        ''' Shared across every instance of this control type in the app domain; it turns true when
        ''' the first instance is constructed and stays true.
        ''' </summary>
        Private Shared __initialized As Boolean
        
        <DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            ' Set before any child is built, so relative URLs in this control resolve against the
            ' folder of ServiceStatus.ascx and not against the hosting page.
            Me.AppRelativeVirtualPath = "~/Interface/Base/UserControls/Grid/GridColumns/ServiceStatus.ascx"
            ' Only the first construction enters this branch; later instances see the flag already
            ' true and skip it.
            If (interface_base_usercontrols_grid_gridcolumns_servicestatus_ascx.__initialized = false) Then
                interface_base_usercontrols_grid_gridcolumns_servicestatus_ascx.__initialized = true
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
                ' The direct cast fails with an InvalidCastException when the request's profile
                ' object is not a DefaultProfile, for example when a custom profile type is
                ' configured.
                Return CType(Me.Context.Profile,Global.System.Web.Profile.DefaultProfile)
            End Get
        End Property
        
        '''<summary>
        '''SupportAutoEvents property.
        '''</summary>
        '''<remarks>
        '''Auto-generated property.
        '''</remarks>
        Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
            Get
                ' Returning false stops handlers such as Page_Load from being hooked up by name,
                ' so only events attached explicitly with AddHandler, as in the builders below,
                ' will fire.
                Return false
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
                ' Casts the running HttpApplication to the site's global_asax type; the cast fails
                ' if the application object is of any other type.
                Return CType(Me.Context.ApplicationInstance,Global.ASP.global_asax)
            End Get
        End Property
        
        <DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControlLabelStatus() As Global.TCAdmin.SDK.Web.UI.Label
            Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Label
            ' The new label is stored in the inherited field before it is configured, so
            ' base-class code and this builder work on the same instance.
            Me.LabelStatus = New Global.TCAdmin.SDK.Web.UI.Label
            __ctrl = Me.LabelStatus
            ' No SkinID is set first, so the theme's default skin for this label type is applied,
            ' and it is applied before the ID and the properties below are set.
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "LabelStatus"
            ' The assembly and the enum type are given by name as strings, so renaming or moving
            ' TCAdmin.SDK.Resources.Objects.ServiceStatus breaks this only at run time.
            __ctrl.EnumAssembly = "TCAdmin.SDK"
            __ctrl.EnumType = "TCAdmin.SDK.Resources.Objects.ServiceStatus"
            Return __ctrl
        End Function
        
        <DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControlHiddenFieldServiceId() As Global.TCAdmin.SDK.Web.UI.HiddenField
            Dim __ctrl As Global.TCAdmin.SDK.Web.UI.HiddenField
            Me.HiddenFieldServiceId = New Global.TCAdmin.SDK.Web.UI.HiddenField
            __ctrl = Me.HiddenFieldServiceId
            __ctrl.ID = "HiddenFieldServiceId"
            ' The service id is filled only when a DataBind call reaches this control; until then
            ' the hidden field keeps its default value.
            AddHandler __ctrl.DataBinding, New System.EventHandler(AddressOf Me.__DataBindingHiddenFieldServiceId)
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' Runs during data binding for the hidden field; the sender is always the field that was
        ''' built above, so the cast cannot meet another type.
        ''' </summary>
        Public Sub __DataBindingHiddenFieldServiceId(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim Container As System.Web.UI.Control
            Dim __ctrl As Global.TCAdmin.SDK.Web.UI.HiddenField
            __ctrl = CType(sender,Global.TCAdmin.SDK.Web.UI.HiddenField)
            Container = CType(__ctrl.BindingContainer,System.Web.UI.Control)
            ' Eval reads from the data item currently being bound, so this only works inside a
            ' data-bound container such as a grid row. Convert.ToString turns an id of 1234 into
            ' "1234", and turns Nothing or DBNull into an empty string.
            __ctrl.Value = Global.System.Convert.ToString(Me.Eval("ServiceId"), System.Globalization.CultureInfo.CurrentCulture)
        End Sub
        
        <DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControlHiddenFieldServiceStatus() As Global.TCAdmin.SDK.Web.UI.HiddenField
            Dim __ctrl As Global.TCAdmin.SDK.Web.UI.HiddenField
            ' Unlike the service-id field, this one gets no DataBinding handler here, so its value
            ' must come from other code.
            Me.HiddenFieldServiceStatus = New Global.TCAdmin.SDK.Web.UI.HiddenField
            __ctrl = Me.HiddenFieldServiceStatus
            __ctrl.ID = "HiddenFieldServiceStatus"
            Return __ctrl
        End Function
        
        <DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControlTree(ByVal __ctrl As Global.ASP.interface_base_usercontrols_grid_gridcolumns_servicestatus_ascx)
            ' AddParsedSubObject is reached through the interface so that children are added as if
            ' they had been parsed from markup.
            Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl,System.Web.UI.IParserAccessor)
            Dim LabelStatus As Global.TCAdmin.SDK.Web.UI.Label
            LabelStatus = Me.__BuildControlLabelStatus
            ' The order of adds fixes the order of output: label, line break, service-id field,
            ' line break, status field.
            __parser.AddParsedSubObject(LabelStatus)
            ' The literal adds only a carriage return and line feed to the HTML output, matching
            ' the whitespace between tags in the markup.
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)))
            Dim HiddenFieldServiceId As Global.TCAdmin.SDK.Web.UI.HiddenField
            HiddenFieldServiceId = Me.__BuildControlHiddenFieldServiceId
            __parser.AddParsedSubObject(HiddenFieldServiceId)
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)))
            Dim HiddenFieldServiceStatus As Global.TCAdmin.SDK.Web.UI.HiddenField
            HiddenFieldServiceStatus = Me.__BuildControlHiddenFieldServiceStatus
            __parser.AddParsedSubObject(HiddenFieldServiceStatus)
        End Sub
        
        <DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub FrameworkInitialize()
            ' The base runs first, and only then is the child tree built, so the children exist
            ' before any later lifecycle stage or base-class code looks for them.
            MyBase.FrameworkInitialize
            Me.__BuildControlTree(Me)
        End Sub
    End Class
End Namespace

Namespace ASP
  
    ''' <summary>
    ''' Grid cell with Start, Restart and Stop link buttons that post back with the service id, plus
    ''' a Manage hyperlink; all three buttons share a single click handler.
    ''' </summary>
    <System.Runtime.CompilerServices.CompilerGlobalScope()> _
    Public Class interface_base_usercontrols_grid_gridcolumns_servicemanager_ascx
        Inherits Global.Web.Base.ServiceManager
        
        Private Shared __initialized As Boolean
        
        <DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            ' The path points to ServiceManager.ascx, so URLs and skins inside this control
            ' resolve relative to that file.
            Me.AppRelativeVirtualPath = "~/Interface/Base/UserControls/Grid/GridColumns/ServiceManager.ascx"
            If (interface_base_usercontrols_grid_gridcolumns_servicemanager_ascx.__initialized = false) Then
                interface_base_usercontrols_grid_gridcolumns_servicemanager_ascx.__initialized = true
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
                ' Same cast as in the other controls; it throws when the configured profile is not
                ' a DefaultProfile.
                Return CType(Me.Context.Profile,Global.System.Web.Profile.DefaultProfile)
            End Get
        End Property
        
        '''<summary>
        '''SupportAutoEvents property.
        '''</summary>
        '''<remarks>
        '''Auto-generated property.
        '''</remarks>
        Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
            Get
                ' Auto-wiring is off, so the Click and DataBinding subscriptions made in the
                ' builders below are the only event hookups this class sets up.
                Return false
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
                Return CType(Me.Context.ApplicationInstance,Global.ASP.global_asax)
            End Get
        End Property
        
        <DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControlImageStart() As Global.TCAdmin.SDK.Web.UI.Image
            Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Image
            Me.ImageStart = New Global.TCAdmin.SDK.Web.UI.Image
            __ctrl = Me.ImageStart
            ' SkinID is set before ApplyStyleSheetSkin so the theme applies the "ImageStart" skin
            ' rather than the default image skin.
            __ctrl.SkinID = "ImageStart"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "ImageStart"
            Return __ctrl
        End Function
        
        <DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControlLabelStart() As Global.TCAdmin.SDK.Web.UI.Label
            Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Label
            Me.LabelStart = New Global.TCAdmin.SDK.Web.UI.Label
            __ctrl = Me.LabelStart
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "LabelStart"
            ' The script cancels the click on the label text, stops it from bubbling up, calls the
            ' parent element's onclick directly and returns false. A click on the text therefore
            ' runs the parent's click logic once, and the script requires the parent element to
            ' have an onclick function.
            CType(__ctrl,System.Web.UI.IAttributeAccessor).SetAttribute("onclick",  "event.cancel=true;event.returnValue=false;event.cancelBubble=true;this.parentNode.onclick();re"& _ 
                    "turn false;")
            __ctrl.Text = "Start"
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' Builds the Start button as a link that holds an icon and the text label; Restart and
        ''' Stop below follow the same pattern.
        ''' </summary>
        <DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControlLinkButtonStart() As Global.TCAdmin.SDK.Web.UI.LinkButton
            Dim __ctrl As Global.TCAdmin.SDK.Web.UI.LinkButton
            Me.LinkButtonStart = New Global.TCAdmin.SDK.Web.UI.LinkButton
            __ctrl = Me.LinkButtonStart
            __ctrl.SkinID = "LinkButton"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "LinkButtonStart"
            ' LinkButtonClick serves all three buttons, so the command name is what tells it which
            ' action was requested; renaming the value "Start" changes what that handler receives.
            __ctrl.CommandName = "Start"
            __ctrl.DisableOnSubmit = false
            Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl,System.Web.UI.IParserAccessor)
            Dim ImageStart As Global.TCAdmin.SDK.Web.UI.Image
            ImageStart = Me.__BuildControlImageStart
            ' The image is added before the label, so the icon renders to the left of the text
            ' inside the link.
            __parser.AddParsedSubObject(ImageStart)
            Dim LabelStart As Global.TCAdmin.SDK.Web.UI.Label
            LabelStart = Me.__BuildControlLabelStart
            __parser.AddParsedSubObject(LabelStart)
            ' The command argument is set only at bind time, so a button that has never been
            ' data-bound posts back an empty argument.
            AddHandler __ctrl.DataBinding, New System.EventHandler(AddressOf Me.__DataBindingLinkButtonStart)
            ' Removing the handler before adding it keeps LinkButtonClick attached to this button
            ' only once.
            RemoveHandler __ctrl.Click, AddressOf Me.LinkButtonClick
            AddHandler __ctrl.Click, AddressOf Me.LinkButtonClick
            Return __ctrl
        End Function
        
        Public Sub __DataBindingLinkButtonStart(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim Container As System.Web.UI.Control
            Dim __ctrl As Global.TCAdmin.SDK.Web.UI.LinkButton
            __ctrl = CType(sender,Global.TCAdmin.SDK.Web.UI.LinkButton)
            Container = CType(__ctrl.BindingContainer,System.Web.UI.Control)
            ' Stores the row's service id as text, so a row with ServiceId 57 posts back "57"
            ' together with the command name "Start".
            __ctrl.CommandArgument = Global.System.Convert.ToString(Me.Eval("ServiceId"), System.Globalization.CultureInfo.CurrentCulture)
        End Sub
        
        <DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControlImageRestart() As Global.TCAdmin.SDK.Web.UI.Image
            Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Image
            Me.ImageRestart = New Global.TCAdmin.SDK.Web.UI.Image
            __ctrl = Me.ImageRestart
            ' Same build as the Start icon, using the "ImageRestart" skin.
            __ctrl.SkinID = "ImageRestart"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "ImageRestart"
            Return __ctrl
        End Function
        
        <DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControlLabelRestart() As Global.TCAdmin.SDK.Web.UI.Label
            Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Label
            Me.LabelRestart = New Global.TCAdmin.SDK.Web.UI.Label
            __ctrl = Me.LabelRestart
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "LabelRestart"
            ' Same click forwarding as on the Start label, so a click on the text runs the
            ' parent's onclick in place of the default click.
            CType(__ctrl,System.Web.UI.IAttributeAccessor).SetAttribute("onclick",  "event.cancel=true;event.returnValue=false;event.cancelBubble=true;this.parentNode.onclick();re"& _ 
                    "turn false;")
            __ctrl.Text = "Restart"
            Return __ctrl
        End Function
        
        <DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControlLinkButtonRestart() As Global.TCAdmin.SDK.Web.UI.LinkButton
            Dim __ctrl As Global.TCAdmin.SDK.Web.UI.LinkButton
            Me.LinkButtonRestart = New Global.TCAdmin.SDK.Web.UI.LinkButton
            __ctrl = Me.LinkButtonRestart
            __ctrl.SkinID = "LinkButton"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "LinkButtonRestart"
            ' "Restart" is the value the shared click handler receives for this button.
            __ctrl.CommandName = "Restart"
            __ctrl.DisableOnSubmit = false
            Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl,System.Web.UI.IParserAccessor)
            Dim ImageRestart As Global.TCAdmin.SDK.Web.UI.Image
            ImageRestart = Me.__BuildControlImageRestart
            __parser.AddParsedSubObject(ImageRestart)
            Dim LabelRestart As Global.TCAdmin.SDK.Web.UI.Label
            LabelRestart = Me.__BuildControlLabelRestart
            __parser.AddParsedSubObject(LabelRestart)
            AddHandler __ctrl.DataBinding, New System.EventHandler(AddressOf Me.__DataBindingLinkButtonRestart)
            ' Same single-subscription pattern as the Start button, attached to the same handler.
            RemoveHandler __ctrl.Click, AddressOf Me.LinkButtonClick
            AddHandler __ctrl.Click, AddressOf Me.LinkButtonClick
            Return __ctrl
        End Function
        
        Public Sub __DataBindingLinkButtonRestart(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim Container As System.Web.UI.Control
            Dim __ctrl As Global.TCAdmin.SDK.Web.UI.LinkButton
            __ctrl = CType(sender,Global.TCAdmin.SDK.Web.UI.LinkButton)
            Container = CType(__ctrl.BindingContainer,System.Web.UI.Control)
            ' Gives Restart the same service id as Start and Stop in the same row, so the three
            ' differ only in command name.
            __ctrl.CommandArgument = Global.System.Convert.ToString(Me.Eval("ServiceId"), System.Globalization.CultureInfo.CurrentCulture)
        End Sub
        
        <DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControlImageStop() As Global.TCAdmin.SDK.Web.UI.Image
            Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Image
            Me.ImageStop = New Global.TCAdmin.SDK.Web.UI.Image
            __ctrl = Me.ImageStop
            ' Uses the "ImageStop" skin, applied before the ID is set.
            __ctrl.SkinID = "ImageStop"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "ImageStop"
            Return __ctrl
        End Function
        
        <DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControlLabelStop() As Global.TCAdmin.SDK.Web.UI.Label
            Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Label
            Me.LabelStop = New Global.TCAdmin.SDK.Web.UI.Label
            __ctrl = Me.LabelStop
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "LabelStop"
            ' Same click forwarding as on the other button labels.
            CType(__ctrl,System.Web.UI.IAttributeAccessor).SetAttribute("onclick",  "event.cancel=true;event.returnValue=false;event.cancelBubble=true;this.parentNode.onclick();re"& _ 
                    "turn false;")
            __ctrl.Text = "Stop"
            Return __ctrl
        End Function
        
        <DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControlLinkButtonStop() As Global.TCAdmin.SDK.Web.UI.LinkButton
            Dim __ctrl As Global.TCAdmin.SDK.Web.UI.LinkButton
            Me.LinkButtonStop = New Global.TCAdmin.SDK.Web.UI.LinkButton
            __ctrl = Me.LinkButtonStop
            __ctrl.SkinID = "LinkButton"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "LinkButtonStop"
            ' "Stop" is the third command name that the shared click handler can receive.
            __ctrl.CommandName = "Stop"
            __ctrl.DisableOnSubmit = false
            Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl,System.Web.UI.IParserAccessor)
            Dim ImageStop As Global.TCAdmin.SDK.Web.UI.Image
            ImageStop = Me.__BuildControlImageStop
            __parser.AddParsedSubObject(ImageStop)
            Dim LabelStop As Global.TCAdmin.SDK.Web.UI.Label
            LabelStop = Me.__BuildControlLabelStop
            __parser.AddParsedSubObject(LabelStop)
            AddHandler __ctrl.DataBinding, New System.EventHandler(AddressOf Me.__DataBindingLinkButtonStop)
            ' Attached exactly as for Start and Restart.
            RemoveHandler __ctrl.Click, AddressOf Me.LinkButtonClick
            AddHandler __ctrl.Click, AddressOf Me.LinkButtonClick
            Return __ctrl
        End Function
        
        Public Sub __DataBindingLinkButtonStop(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim Container As System.Web.UI.Control
            Dim __ctrl As Global.TCAdmin.SDK.Web.UI.LinkButton
            __ctrl = CType(sender,Global.TCAdmin.SDK.Web.UI.LinkButton)
            Container = CType(__ctrl.BindingContainer,System.Web.UI.Control)
            ' Same bind-time service id as the other two buttons.
            __ctrl.CommandArgument = Global.System.Convert.ToString(Me.Eval("ServiceId"), System.Globalization.CultureInfo.CurrentCulture)
        End Sub
        
        <DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControlImageManage() As Global.TCAdmin.SDK.Web.UI.Image
            Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Image
            Me.ImageManage = New Global.TCAdmin.SDK.Web.UI.Image
            __ctrl = Me.ImageManage
            ' Uses the "ImageManage" skin and sits inside the Manage hyperlink instead of a link
            ' button.
            __ctrl.SkinID = "ImageManage"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "ImageManage"
            Return __ctrl
        End Function
        
        <DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControlLabelManage() As Global.TCAdmin.SDK.Web.UI.Label
            Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Label
            Me.LabelManage = New Global.TCAdmin.SDK.Web.UI.Label
            __ctrl = Me.LabelManage
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "LabelManage"
            ' Unlike the three button labels, this label gets no onclick script, so clicks on it
            ' follow the hyperlink's normal behaviour.
            __ctrl.Text = "Manage"
            Return __ctrl
        End Function
        
        <DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControlHyperLinkManage() As Global.TCAdmin.SDK.Web.UI.HyperLink
            Dim __ctrl As Global.TCAdmin.SDK.Web.UI.HyperLink
            Me.HyperLinkManage = New Global.TCAdmin.SDK.Web.UI.HyperLink
            __ctrl = Me.HyperLinkManage
            ' The skin is "HyperLinkCommand" rather than "LinkButton", because this control is a
            ' plain hyperlink and not a postback button.
            __ctrl.SkinID = "HyperLinkCommand"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "HyperLinkManage"
            ' "#" only moves to the top of the same page, so this link neither posts back nor
            ' binds a service id here.
            __ctrl.NavigateUrl = "#"
            Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl,System.Web.UI.IParserAccessor)
            Dim ImageManage As Global.TCAdmin.SDK.Web.UI.Image
            ' Icon first and then text, in the same layout as the three buttons.
            ImageManage = Me.__BuildControlImageManage
            __parser.AddParsedSubObject(ImageManage)
            Dim LabelManage As Global.TCAdmin.SDK.Web.UI.Label
            LabelManage = Me.__BuildControlLabelManage
            __parser.AddParsedSubObject(LabelManage)
            Return __ctrl
        End Function
        
        <DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControlTree(ByVal __ctrl As Global.ASP.interface_base_usercontrols_grid_gridcolumns_servicemanager_ascx)
            ' Output order is Start, Restart, Stop and Manage, with a line break between each
            ' pair.
            Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl,System.Web.UI.IParserAccessor)
            Dim LinkButtonStart As Global.TCAdmin.SDK.Web.UI.LinkButton
            LinkButtonStart = Me.__BuildControlLinkButtonStart
            __parser.AddParsedSubObject(LinkButtonStart)
            ' Plain carriage-return and line-feed literals separate the buttons in the HTML
            ' without adding any visible markup.
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)))
            Dim LinkButtonRestart As Global.TCAdmin.SDK.Web.UI.LinkButton
            LinkButtonRestart = Me.__BuildControlLinkButtonRestart
            __parser.AddParsedSubObject(LinkButtonRestart)
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)))
            Dim LinkButtonStop As Global.TCAdmin.SDK.Web.UI.LinkButton
            LinkButtonStop = Me.__BuildControlLinkButtonStop
            __parser.AddParsedSubObject(LinkButtonStop)
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)))
            Dim HyperLinkManage As Global.TCAdmin.SDK.Web.UI.HyperLink
            HyperLinkManage = Me.__BuildControlHyperLinkManage
            __parser.AddParsedSubObject(HyperLinkManage)
        End Sub
        
        <DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub FrameworkInitialize()
            ' Base initialization runs before the buttons and the hyperlink are created and
            ' attached.
            MyBase.FrameworkInitialize
            Me.__BuildControlTree(Me)
        End Sub
    End Class
End Namespace

Namespace ASP
  
    ''' <summary>
    ''' Grid cell holding a single label; this class sets only the label's skin and ID, not its
    ''' text.
    ''' </summary>
    <System.Runtime.CompilerServices.CompilerGlobalScope()> _
    Public Class interface_base_usercontrols_grid_gridcolumns_usersubusercount_ascx
        Inherits Global.Web.Base.UserSubUserCount
        
        Private Shared __initialized As Boolean
        
        <DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            ' Relative paths resolve against UserSubUserCount.ascx.
            Me.AppRelativeVirtualPath = "~/Interface/Base/UserControls/Grid/GridColumns/UserSubUserCount.ascx"
            If (interface_base_usercontrols_grid_gridcolumns_usersubusercount_ascx.__initialized = false) Then
                interface_base_usercontrols_grid_gridcolumns_usersubusercount_ascx.__initialized = true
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
                Return CType(Me.Context.Profile,Global.System.Web.Profile.DefaultProfile)
            End Get
        End Property
        
        '''<summary>
        '''SupportAutoEvents property.
        '''</summary>
        '''<remarks>
        '''Auto-generated property.
        '''</remarks>
        Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
            Get
                ' With auto-wiring off, this class subscribes to no events of its own.
                Return false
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
                Return CType(Me.Context.ApplicationInstance,Global.ASP.global_asax)
            End Get
        End Property
        
        <DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControlLabelSubUserCount() As Global.TCAdmin.SDK.Web.UI.Label
            Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Label
            Me.LabelSubUserCount = New Global.TCAdmin.SDK.Web.UI.Label
            __ctrl = Me.LabelSubUserCount
            ' The "Label" skin is chosen by ID before it is applied, so the theme entry with that
            ' name, not the default label skin, styles the count.
            __ctrl.SkinID = "Label"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "LabelSubUserCount"
            Return __ctrl
        End Function
        
        <DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControlTree(ByVal __ctrl As Global.ASP.interface_base_usercontrols_grid_gridcolumns_usersubusercount_ascx)
            Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl,System.Web.UI.IParserAccessor)
            Dim LabelSubUserCount As Global.TCAdmin.SDK.Web.UI.Label
            LabelSubUserCount = Me.__BuildControlLabelSubUserCount
            ' The label is this control's only child, so nothing else renders around it.
            __parser.AddParsedSubObject(LabelSubUserCount)
        End Sub
        
        <DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub FrameworkInitialize()
            MyBase.FrameworkInitialize
            ' Builds the single label once the base has initialized.
            Me.__BuildControlTree(Me)
        End Sub
    End Class
End Namespace

Namespace ASP
  
    ''' <summary>
    ''' Grid cell whose content is loaded later from a web service method instead of being rendered
    ''' in the page request.
    ''' </summary>
    <System.Runtime.CompilerServices.CompilerGlobalScope()> _
    Public Class interface_base_usercontrols_grid_gridcolumns_slowbind_ascx
        Inherits Global.Web.Base.SlowBind
        
        Private Shared __initialized As Boolean
        
        <DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            ' Resolving against SlowBind.ascx also affects the "~/" web service path set on the
            ' panel below.
            Me.AppRelativeVirtualPath = "~/Interface/Base/UserControls/Grid/GridColumns/SlowBind.ascx"
            If (interface_base_usercontrols_grid_gridcolumns_slowbind_ascx.__initialized = false) Then
                interface_base_usercontrols_grid_gridcolumns_slowbind_ascx.__initialized = true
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
                Return CType(Me.Context.Profile,Global.System.Web.Profile.DefaultProfile)
            End Get
        End Property
        
        '''<summary>
        '''SupportAutoEvents property.
        '''</summary>
        '''<remarks>
        '''Auto-generated property.
        '''</remarks>
        Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
            Get
                ' No auto-wired handlers; the panel's content comes from its web service settings
                ' instead of from page events.
                Return false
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
                Return CType(Me.Context.ApplicationInstance,Global.ASP.global_asax)
            End Get
        End Property
        
        ''' <summary>
        ''' Configures a Telerik RadXmlHttpPanel that asks the web service for its content from the
        ''' client, after the page has loaded.
        ''' </summary>
        <DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControlXmlHttpPanelDynamicContent1() As Global.Telerik.Web.UI.RadXmlHttpPanel
            Dim __ctrl As Global.Telerik.Web.UI.RadXmlHttpPanel
            Me.XmlHttpPanelDynamicContent1 = New Global.Telerik.Web.UI.RadXmlHttpPanel
            __ctrl = Me.XmlHttpPanelDynamicContent1
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "XmlHttpPanelDynamicContent1"
            ' The path and the method name together name the service call; both are strings, so
            ' renaming GetDynamicContent or moving SlowBind.asmx breaks this only at run time.
            __ctrl.WebMethodPath = "~/Interface/Base/WebServices/SlowBind.asmx"
            ' Allows script contained in the returned content to run once the panel inserts that
            ' content.
            __ctrl.EnableClientScriptEvaluation = true
            __ctrl.WebMethodName = "GetDynamicContent"
            Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl,System.Web.UI.IParserAccessor)
            ' The panel starts out holding only a line break, which is what shows until the
            ' service response replaces it.
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)))
            Return __ctrl
        End Function
        
        <DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControlTree(ByVal __ctrl As Global.ASP.interface_base_usercontrols_grid_gridcolumns_slowbind_ascx)
            Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl,System.Web.UI.IParserAccessor)
            Dim XmlHttpPanelDynamicContent1 As Global.Telerik.Web.UI.RadXmlHttpPanel
            XmlHttpPanelDynamicContent1 = Me.__BuildControlXmlHttpPanelDynamicContent1
            ' The panel is the only child of this control.
            __parser.AddParsedSubObject(XmlHttpPanelDynamicContent1)
        End Sub
        
        <DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub FrameworkInitialize()
            MyBase.FrameworkInitialize
            ' Creates the panel after base initialization.
            Me.__BuildControlTree(Me)
        End Sub
    End Class
End Namespace

Namespace __ASP
''' <summary>
''' Creates each of the four user controls through its parameterless constructor and returns it
''' typed as Object, so callers can get an instance without knowing the control class.
''' </summary>
Friend Class FastObjectFactory_app_web_q54phean
    ''' <summary>
    ''' The private constructor stops instances of the factory itself; only its shared functions are
    ''' used.
    ''' </summary>
    Private Sub New
    End Sub
    Public Shared Function Create_ASP_interface_base_usercontrols_grid_gridcolumns_servicestatus_ascx() As Object
        Dim o As Object
        ' The constructor sets the ServiceStatus.ascx virtual path and flips the shared flag; the
        ' child controls are built later, when the framework calls FrameworkInitialize.
        o = New ASP.interface_base_usercontrols_grid_gridcolumns_servicestatus_ascx
        Return o
    End Function
    Public Shared Function Create_ASP_interface_base_usercontrols_grid_gridcolumns_servicemanager_ascx() As Object
        Dim o As Object
        ' Returns a new ServiceManager control; each call yields a separate instance with its own
        ' buttons.
        o = New ASP.interface_base_usercontrols_grid_gridcolumns_servicemanager_ascx
        Return o
    End Function
    Public Shared Function Create_ASP_interface_base_usercontrols_grid_gridcolumns_usersubusercount_ascx() As Object
        Dim o As Object
        ' Returns a new UserSubUserCount control whose label is still empty.
        o = New ASP.interface_base_usercontrols_grid_gridcolumns_usersubusercount_ascx
        Return o
    End Function
    Public Shared Function Create_ASP_interface_base_usercontrols_grid_gridcolumns_slowbind_ascx() As Object
        Dim o As Object
        ' Returns a new SlowBind control, whose panel fetches its content from the service later.
        o = New ASP.interface_base_usercontrols_grid_gridcolumns_slowbind_ascx
        Return o
    End Function
End Class
End Namespace
