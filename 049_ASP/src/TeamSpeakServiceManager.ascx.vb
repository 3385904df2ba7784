' Supplies a grid-column user control with Start, Restart and Stop command buttons plus a Manage
' link for one row of bound data. FrameworkInitialize builds the tree in that order and separates
' the four items with line-break literals. Each command button holds a skinned image and a text
' label, and every built control is assigned to an inherited field. When the row is data-bound,
' each command button's DataBinding handler writes the row's TeamSpeakId and Port into its
' CommandArgument, and every click goes to the one inherited LinkButtonClick handler. The Manage
' link gets no binding or server handler here and points at "#".
Imports System.Globalization
Imports Web.GameHosting
Namespace ASP
<System.Runtime.CompilerServices.CompilerGlobalScope()> _
Public Class interface_gamehosting_usercontrols_grid_gridcolumns_teamspeakservicemanager_ascx
    Inherits TeamSpeakServiceManager

    Private Shared __initialized As Boolean

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        MyBase.New()
        ' Relative URLs inside the control resolve against this path.
        Me.AppRelativeVirtualPath = "~/Interface/GameHosting/UserControls/Grid/GridColumns/TeamSpeakServiceManager.ascx"
        If Not __initialized Then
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

    ''' <summary>
    ''' False means handlers such as Page_Load are not wired up by name, so events must be attached
    ''' in code, as the Click handlers below are.
    ''' </summary>
    Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
        Get
            Return False
        End Get
    End Property

    '''<summary>
    '''ApplicationInstance property.
    '''</summary>
    '''<remarks>
    '''Auto-generated property.
    '''</remarks>
    Protected Shadows ReadOnly Property ApplicationInstance() As global_asax
        Get
            ' Shadows the base property to return the application object typed as global_asax;
            ' CType throws if the running application object is of another type.
            Return CType(Me.Context.ApplicationInstance, global_asax)
        End Get
    End Property

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlImageStart() As Global.TCAdmin.SDK.Web.UI.Image
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Image = New Global.TCAdmin.SDK.Web.UI.Image()
        Me.ImageStart = __ctrl
        ' SkinID must be set before ApplyStyleSheetSkin, because it chooses which theme skin is
        ' applied.
        __ctrl.SkinID = "ImageStart"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "ImageStart"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlLabelStart() As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Label = New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelStart = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelStart"
        ' This script cancels the label's own click and stops it from bubbling, then calls the
        ' parent element's onclick directly, so a click on the text runs the enclosing button's
        ' client handler once instead of also bubbling up to it.
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("onclick", "event.cancel=true;event.returnValue=false;event.cancelBubble=true;this.parentNode.onclick();return false;")
        __ctrl.Text = "Start"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlLinkButtonStart() As Global.TCAdmin.SDK.Web.UI.LinkButton
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.LinkButton = New Global.TCAdmin.SDK.Web.UI.LinkButton()
        Me.LinkButtonStart = __ctrl
        __ctrl.SkinID = "LinkButton"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LinkButtonStart"
        ' Besides the IDs, CommandName and the bound CommandArgument are what set this button
        ' apart from Restart and Stop, which share the same Click handler.
        __ctrl.CommandName = "Start"
        __ctrl.DisableOnSubmit = False
        Dim __ctrl1 As Global.TCAdmin.SDK.Web.UI.Image = Me.__BuildControlImageStart()
        Dim __ctrl2 As Global.TCAdmin.SDK.Web.UI.Label
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        ' The image is added before the label, so the icon renders ahead of the text inside the
        ' link.
        __parser.AddParsedSubObject(__ctrl1)
        __ctrl2 = Me.__BuildControlLabelStart()
        __parser.AddParsedSubObject(__ctrl2)
        ' This handler runs when the grid binds this row and fills CommandArgument from the row's
        ' data.
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBindingLinkButtonStart
        ' Removing before adding keeps LinkButtonClick subscribed once, so a single click never
        ' runs it twice.
        RemoveHandler __ctrl.Click, AddressOf Me.LinkButtonClick
        AddHandler __ctrl.Click, AddressOf Me.LinkButtonClick
        Return __ctrl
    End Function

    ''' <summary>
    ''' Me.Eval reads the data item currently being bound, so this succeeds only during DataBind
    ''' within a data-bound container such as a grid row. The argument has the form Id|Port: an id
    ''' of 12 and a port of 9987 give "12|9987". A null field formats as empty text, so a missing
    ''' port yields "12|".
    ''' </summary>
    Public Sub __DataBindingLinkButtonStart(ByVal sender As Object, ByVal e As Global.System.EventArgs)
        Dim container As Global.System.Web.UI.Control
        Dim target As Global.TCAdmin.SDK.Web.UI.LinkButton = CType(sender, Global.TCAdmin.SDK.Web.UI.LinkButton)
        container = target.BindingContainer
        target.CommandArgument = Global.System.Convert.ToString(String.Format("{0}|{1}", Me.Eval("TeamSpeakId"), Me.Eval("Port")), CultureInfo.CurrentCulture)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlImage1() As Global.TCAdmin.SDK.Web.UI.Image
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Image = New Global.TCAdmin.SDK.Web.UI.Image()
        Me.Image1 = __ctrl
        __ctrl.SkinID = "ImageRestart"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "Image1"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlLabelRestart() As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Label = New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelRestart = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelRestart"
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("onclick", "event.cancel=true;event.returnValue=false;event.cancelBubble=true;this.parentNode.onclick();return false;")
        __ctrl.Text = "Restart"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlLinkButtonRestart() As Global.TCAdmin.SDK.Web.UI.LinkButton
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.LinkButton = New Global.TCAdmin.SDK.Web.UI.LinkButton()
        Me.LinkButtonRestart = __ctrl
        __ctrl.SkinID = "LinkButton"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LinkButtonRestart"
        ' This button has the same structure as the Start button; only the image skin, label text,
        ' IDs and this command name differ.
        __ctrl.CommandName = "Restart"
        __ctrl.DisableOnSubmit = False
        Dim __ctrl1 As Global.TCAdmin.SDK.Web.UI.Image = Me.__BuildControlImage1()
        Dim __ctrl2 As Global.TCAdmin.SDK.Web.UI.Label
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(__ctrl1)
        __ctrl2 = Me.__BuildControlLabelRestart()
        __parser.AddParsedSubObject(__ctrl2)
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBindingLinkButtonRestart
        RemoveHandler __ctrl.Click, AddressOf Me.LinkButtonClick
        AddHandler __ctrl.Click, AddressOf Me.LinkButtonClick
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the same Id|Port argument as the Start button, so the shared click handler receives
    ''' identical data and can tell the commands apart by CommandName.
    ''' </summary>
    Public Sub __DataBindingLinkButtonRestart(ByVal sender As Object, ByVal e As Global.System.EventArgs)
        Dim container As Global.System.Web.UI.Control
        Dim target As Global.TCAdmin.SDK.Web.UI.LinkButton = CType(sender, Global.TCAdmin.SDK.Web.UI.LinkButton)
        container = target.BindingContainer
        target.CommandArgument = Global.System.Convert.ToString(String.Format("{0}|{1}", Me.Eval("TeamSpeakId"), Me.Eval("Port")), CultureInfo.CurrentCulture)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlImage2() As Global.TCAdmin.SDK.Web.UI.Image
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Image = New Global.TCAdmin.SDK.Web.UI.Image()
        Me.Image2 = __ctrl
        __ctrl.SkinID = "ImageStop"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "Image2"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlLabelStop() As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Label = New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelStop = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelStop"
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("onclick", "event.cancel=true;event.returnValue=false;event.cancelBubble=true;this.parentNode.onclick();return false;")
        __ctrl.Text = "Stop"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlLinkButtonStop() As Global.TCAdmin.SDK.Web.UI.LinkButton
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.LinkButton = New Global.TCAdmin.SDK.Web.UI.LinkButton()
        Me.LinkButtonStop = __ctrl
        __ctrl.SkinID = "LinkButton"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LinkButtonStop"
        ' Stop follows the same pattern. Its CommandName is the only command value that differs
        ' from the other two buttons, because the argument is bound the same way.
        __ctrl.CommandName = "Stop"
        __ctrl.DisableOnSubmit = False
        Dim __ctrl1 As Global.TCAdmin.SDK.Web.UI.Image = Me.__BuildControlImage2()
        Dim __ctrl2 As Global.TCAdmin.SDK.Web.UI.Label
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(__ctrl1)
        __ctrl2 = Me.__BuildControlLabelStop()
        __parser.AddParsedSubObject(__ctrl2)
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBindingLinkButtonStop
        RemoveHandler __ctrl.Click, AddressOf Me.LinkButtonClick
        AddHandler __ctrl.Click, AddressOf Me.LinkButtonClick
        Return __ctrl
    End Function

    ''' <summary>
    ''' Uses the same Id|Port format as the other two buttons; for example, an id of 3 and a port of
    ''' 10011 give "3|10011".
    ''' </summary>
    Public Sub __DataBindingLinkButtonStop(ByVal sender As Object, ByVal e As Global.System.EventArgs)
        Dim container As Global.System.Web.UI.Control
        Dim target As Global.TCAdmin.SDK.Web.UI.LinkButton = CType(sender, Global.TCAdmin.SDK.Web.UI.LinkButton)
        container = target.BindingContainer
        target.CommandArgument = Global.System.Convert.ToString(String.Format("{0}|{1}", Me.Eval("TeamSpeakId"), Me.Eval("Port")), CultureInfo.CurrentCulture)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlImageManage() As Global.TCAdmin.SDK.Web.UI.Image
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Image = New Global.TCAdmin.SDK.Web.UI.Image()
        Me.ImageManage = __ctrl
        __ctrl.SkinID = "ImageManage"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "ImageManage"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlLabelManage() As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Label = New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelManage = __ctrl
        ' Unlike the command labels, this one gets no SkinID, so only the theme's default label
        ' skin applies, and no onclick script is attached.
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelManage"
        __ctrl.Text = "Manage"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlHyperLinkManage() As Global.TCAdmin.SDK.Web.UI.HyperLink
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.HyperLink = New Global.TCAdmin.SDK.Web.UI.HyperLink()
        Me.HyperLinkManage = __ctrl
        __ctrl.SkinID = "HyperLinkCommand"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "HyperLinkManage"
        ' With "#" as the target, following the link stays on the current page; no server event or
        ' bound argument is attached to it here.
        __ctrl.NavigateUrl = "#"
        Dim __ctrl1 As Global.TCAdmin.SDK.Web.UI.Image = Me.__BuildControlImageManage()
        Dim __ctrl2 As Global.TCAdmin.SDK.Web.UI.Label
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(__ctrl1)
        __ctrl2 = Me.__BuildControlLabelManage()
        __parser.AddParsedSubObject(__ctrl2)
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControlTree(ByVal __ctrl As interface_gamehosting_usercontrols_grid_gridcolumns_teamspeakservicemanager_ascx)
        ' Children are added in display order: Start, Restart, Stop, then Manage.
        Dim __ctrl1 As Global.TCAdmin.SDK.Web.UI.LinkButton = Me.__BuildControlLinkButtonStart()
        Dim __ctrl2, __ctrl3 As Global.TCAdmin.SDK.Web.UI.LinkButton
        Dim __ctrl4 As Global.TCAdmin.SDK.Web.UI.HyperLink
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(__ctrl1)
        ' Each line-break literal puts whitespace between the rendered items so they do not run
        ' together in the HTML output.
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf))
        __ctrl2 = Me.__BuildControlLinkButtonRestart()
        __parser.AddParsedSubObject(__ctrl2)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf))
        __ctrl3 = Me.__BuildControlLinkButtonStop()
        __parser.AddParsedSubObject(__ctrl3)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf))
        __ctrl4 = Me.__BuildControlHyperLinkManage()
        __parser.AddParsedSubObject(__ctrl4)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub FrameworkInitialize()
        ' The base class initializes first; only then is the tree built, so all child controls and
        ' their handlers exist before the Init stage.
        MyBase.FrameworkInitialize()
        Me.__BuildControlTree(Me)
    End Sub

End Class
End Namespace
