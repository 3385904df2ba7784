' Supplies a grid-column status control made of a label plus three hidden fields, two of which are
' filled from the bound row's TeamSpeakId and Port values. FrameworkInitialize builds the label
' and the hidden fields in that order, assigns each to an inherited field of
' TeamSpeakServiceStatus1, and separates them with line-break literals. The third hidden field and
' the label receive no value in this code.
Imports System.Globalization
Imports Web.GameHosting
Namespace ASP
<System.Runtime.CompilerServices.CompilerGlobalScope()> _
Public Class interface_gamehosting_usercontrols_grid_gridcolumns_teamspeakservicestatus_ascx
    Inherits TeamSpeakServiceStatus1

    Private Shared __initialized As Boolean

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        MyBase.New()
        Me.AppRelativeVirtualPath = "~/Interface/GameHosting/UserControls/Grid/GridColumns/TeamSpeakServiceStatus.ascx"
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
    ''' False disables name-based event wiring, so lifecycle handlers have to be attached in code.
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
            ' ApplicationInstance is shadowed to return the application typed as global_asax; the
            ' cast throws if the application is of another type.
            Return CType(Me.Context.ApplicationInstance, global_asax)
        End Get
    End Property

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlLabelStatus() As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Label = New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelStatus = __ctrl
        ' With no SkinID set, ApplyStyleSheetSkin applies the theme's default label skin, if the
        ' theme defines one.
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelStatus"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlHiddenFieldTeamSpeakId() As Global.TCAdmin.SDK.Web.UI.HiddenField
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.HiddenField = New Global.TCAdmin.SDK.Web.UI.HiddenField()
        Me.HiddenFieldTeamSpeakId = __ctrl
        __ctrl.ID = "HiddenFieldTeamSpeakId"
        ' The value is filled only when the containing row is data-bound; before that, the field
        ' is empty.
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBindingHiddenFieldTeamSpeakId
        Return __ctrl
    End Function

    Public Sub __DataBindingHiddenFieldTeamSpeakId(ByVal sender As Object, ByVal e As Global.System.EventArgs)
        Dim container As Global.System.Web.UI.Control
        Dim target As Global.TCAdmin.SDK.Web.UI.HiddenField = CType(sender, Global.TCAdmin.SDK.Web.UI.HiddenField)
        container = target.BindingContainer
        ' Me.Eval reads the data item currently being bound. A null TeamSpeakId converts to an
        ' empty string rather than failing, so the field then renders empty.
        target.Value = Global.System.Convert.ToString(Me.Eval("TeamSpeakId"), CultureInfo.CurrentCulture)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlHiddenFieldTeamSpeakPort() As Global.TCAdmin.SDK.Web.UI.HiddenField
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.HiddenField = New Global.TCAdmin.SDK.Web.UI.HiddenField()
        Me.HiddenFieldTeamSpeakPort = __ctrl
        __ctrl.ID = "HiddenFieldTeamSpeakPort"
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBindingHiddenFieldTeamSpeakPort
        Return __ctrl
    End Function

    Public Sub __DataBindingHiddenFieldTeamSpeakPort(ByVal sender As Object, ByVal e As Global.System.EventArgs)
        Dim container As Global.System.Web.UI.Control
        Dim target As Global.TCAdmin.SDK.Web.UI.HiddenField = CType(sender, Global.TCAdmin.SDK.Web.UI.HiddenField)
        container = target.BindingContainer
        ' Port is converted the same way: a port of 9987 becomes "9987", formatted with the
        ' current culture.
        target.Value = Global.System.Convert.ToString(Me.Eval("Port"), CultureInfo.CurrentCulture)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlHiddenFieldTeamSpeakServiceStatus() As Global.TCAdmin.SDK.Web.UI.HiddenField
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.HiddenField = New Global.TCAdmin.SDK.Web.UI.HiddenField()
        Me.HiddenFieldTeamSpeakServiceStatus = __ctrl
        ' This field has no DataBinding handler, so this class never sets its value.
        __ctrl.ID = "HiddenFieldTeamSpeakServiceStatus"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControlTree(ByVal __ctrl As interface_gamehosting_usercontrols_grid_gridcolumns_teamspeakservicestatus_ascx)
        Dim __ctrl1 As Global.TCAdmin.SDK.Web.UI.Label = Me.__BuildControlLabelStatus()
        Dim __ctrl2, __ctrl3, __ctrl4 As Global.TCAdmin.SDK.Web.UI.HiddenField
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        ' Children are added label first, then the id, port and status fields, each separated by a
        ' line-break literal.
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf))
        __ctrl2 = Me.__BuildControlHiddenFieldTeamSpeakId()
        __parser.AddParsedSubObject(__ctrl2)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf))
        __ctrl3 = Me.__BuildControlHiddenFieldTeamSpeakPort()
        __parser.AddParsedSubObject(__ctrl3)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf))
        __ctrl4 = Me.__BuildControlHiddenFieldTeamSpeakServiceStatus()
        __parser.AddParsedSubObject(__ctrl4)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub FrameworkInitialize()
        ' Base initialization runs before the tree is built, so the inherited fields point at
        ' these controls from Init onward.
        MyBase.FrameworkInitialize()
        Me.__BuildControlTree(Me)
    End Sub

End Class
End Namespace
