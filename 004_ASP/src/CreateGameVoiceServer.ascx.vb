' Builds parts of a user control for creating game and voice services, and gives it typed access
' to request objects. The constructor records the control's virtual path and loads the string
' resource only once, for all instances, using a shared flag. The AJAX builders come in threes: a
' function creates an AjaxSetting for one trigger control, a Sub adds the target to that setting's
' UpdatedControls, and a third function creates the AjaxUpdatedControl naming the panel to
' refresh. __BuildControl__control2 adds the 22 settings in a fixed order, and
' __BuildControlRadAjaxManagerProxy1 builds the proxy that owns them. Each tab builder creates one
' RadTab and ties it to a page view.
Imports Telerik.Web.UI

Namespace ASP
<System.Runtime.CompilerServices.CompilerGlobalScope()>
Partial Public Class interface_gamehosting_usercontrols_creategamevoiceserver_ascx
    Inherits Web.GameHosting.CreateGameVoiceServer1

    ''' <summary>
    ''' Shared, so one value covers every instance in the application domain. It stays False until
    ''' the first constructor has stored the string resource, and after that later instances skip
    ''' the read.
    ''' </summary>
    Private Shared __initialized As Boolean

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Sub New()
        ' TemplateControl derives its app-relative template directory from this path, and
        ' ResolveUrl resolves relative URLs such as "~/..." or "Images/x.png" against it. The path
        ' must match where the .ascx file actually lives.
        Me.AppRelativeVirtualPath = "~/Interface/GameHosting/UserControls/CreateGameVoiceServer.ascx"
        If Not __initialized Then
            ' The result goes into the shared __stringResource field, so it is read only while the
            ' flag is False. The flag is set on the next line, after the read, so an exception
            ' here leaves the flag False and the next construction tries again.
            __stringResource = Me.ReadStringResource()
            __initialized = True
        End If
    End Sub

#Region "Objects"
    ''' <summary>
    ''' CType throws InvalidCastException if the request's profile is some other type. If
    ''' Context.Profile is Nothing, the property returns Nothing without an error.
    ''' </summary>
    Protected ReadOnly Property Profile() As System.Web.Profile.DefaultProfile
        Get
            Return CType(Context.Profile, System.Web.Profile.DefaultProfile)
        End Get
    End Property
    ''' <summary>
    ''' Returning False turns off automatic binding of handlers by name, such as Page_Load. Any
    ''' handler in the base class must be attached explicitly, for example with Handles or
    ''' AddHandler, or it will never run.
    ''' </summary>
    Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
        Get
            Return False
        End Get
    End Property
    ''' <summary>
    ''' Gives typed access to the application object. The cast throws InvalidCastException if the
    ''' running application instance is not global_asax.
    ''' </summary>
    Protected ReadOnly Property ApplicationInstance() As global_asax
        Get
            Return CType(Context.ApplicationInstance, global_asax)
        End Get
    End Property
#End Region

#Region "Ajax Settings"
    ''' <summary>
    ''' Returns a new instance on every call. Other settings name the same panel with their own
    ''' objects, so no AjaxUpdatedControl is ever shared between two settings.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control5() As AjaxUpdatedControl
        Dim updatedControl As New AjaxUpdatedControl()
        updatedControl.ControlID = "PanelServiceOwner"
        Return updatedControl
    End Function

    ''' <summary>
    ''' Adds exactly one target. The collection it receives is the UpdatedControls of the setting
    ''' built by __BuildControl__control3.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control4(ByVal __ctrl As AjaxUpdatedControlsCollection)
        Dim updatedControl As AjaxUpdatedControl = __BuildControl__control5()
        __ctrl.Add(updatedControl)
    End Sub

    ''' <summary>
    ''' Links RadioButtonExistingUser to PanelServiceOwner: when the radio button posts back through
    ''' AJAX, only that panel is redrawn. Both ID strings must match server control IDs in the
    ''' markup, because they are matched by ID and not by reference.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control3() As AjaxSetting
        Dim setting As New AjaxSetting()
        setting.AjaxControlID = "RadioButtonExistingUser"
        __BuildControl__control4(setting.UpdatedControls)
        Return setting
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control8() As AjaxUpdatedControl
        Dim updatedControl As New AjaxUpdatedControl()
        updatedControl.ControlID = "PanelServiceOwner"
        Return updatedControl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control7(ByVal __ctrl As AjaxUpdatedControlsCollection)
        Dim updatedControl As AjaxUpdatedControl = __BuildControl__control8()
        __ctrl.Add(updatedControl)
    End Sub

    ''' <summary>
    ''' Together with the ExistingUser setting, this sends both owner choices to the same panel.
    ''' Switching from existing to new user and back redraws PanelServiceOwner each time.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control6() As AjaxSetting
        Dim setting As New AjaxSetting()
        setting.AjaxControlID = "RadioButtonNewUser"
        __BuildControl__control7(setting.UpdatedControls)
        Return setting
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control11() As AjaxUpdatedControl
        Dim updatedControl As New AjaxUpdatedControl()
        updatedControl.ControlID = "PanelCreateGameServer"
        Return updatedControl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control10(ByVal __ctrl As AjaxUpdatedControlsCollection)
        Dim updatedControl As AjaxUpdatedControl = __BuildControl__control11()
        __ctrl.Add(updatedControl)
    End Sub

    ''' <summary>
    ''' Starts the group that refreshes PanelCreateGameServer: package, location, server list,
    ''' private flag, default values and config editor. CheckBoxShowHiddenGameServers, added later,
    ''' makes seven triggers in all.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control9() As AjaxSetting
        Dim setting As New AjaxSetting()
        setting.AjaxControlID = "DropDownListGameServerPackage"
        __BuildControl__control10(setting.UpdatedControls)
        Return setting
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control14() As AjaxUpdatedControl
        Dim updatedControl As New AjaxUpdatedControl()
        updatedControl.ControlID = "PanelCreateGameServer"
        Return updatedControl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control13(ByVal __ctrl As AjaxUpdatedControlsCollection)
        Dim updatedControl As AjaxUpdatedControl = __BuildControl__control14()
        __ctrl.Add(updatedControl)
    End Sub

    ''' <summary>
    ''' Changing the game server location redraws the whole game panel, so any dependent controls
    ''' inside it are re-rendered together.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control12() As AjaxSetting
        Dim setting As New AjaxSetting()
        setting.AjaxControlID = "DropDownListGameServerLocation"
        __BuildControl__control13(setting.UpdatedControls)
        Return setting
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control17() As AjaxUpdatedControl
        Dim updatedControl As New AjaxUpdatedControl()
        updatedControl.ControlID = "PanelCreateGameServer"
        Return updatedControl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control16(ByVal __ctrl As AjaxUpdatedControlsCollection)
        Dim updatedControl As AjaxUpdatedControl = __BuildControl__control17()
        __ctrl.Add(updatedControl)
    End Sub

    ''' <summary>
    ''' Choosing a different game server in the list refreshes the game panel.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control15() As AjaxSetting
        Dim setting As New AjaxSetting()
        setting.AjaxControlID = "DropDownListGameServers"
        __BuildControl__control16(setting.UpdatedControls)
        Return setting
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control20() As AjaxUpdatedControl
        Dim updatedControl As New AjaxUpdatedControl()
        updatedControl.ControlID = "PanelCreateGameServer"
        Return updatedControl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control19(ByVal __ctrl As AjaxUpdatedControlsCollection)
        Dim updatedControl As AjaxUpdatedControl = __BuildControl__control20()
        __ctrl.Add(updatedControl)
    End Sub

    ''' <summary>
    ''' Ticking or clearing the private option re-renders PanelCreateGameServer, so anything inside
    ''' that panel that depends on this checkbox can change.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control18() As AjaxSetting
        Dim setting As New AjaxSetting()
        setting.AjaxControlID = "CheckBoxGameServerPrivate"
        __BuildControl__control19(setting.UpdatedControls)
        Return setting
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control23() As AjaxUpdatedControl
        Dim updatedControl As New AjaxUpdatedControl()
        updatedControl.ControlID = "PanelCreateGameServer"
        Return updatedControl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control22(ByVal __ctrl As AjaxUpdatedControlsCollection)
        Dim updatedControl As AjaxUpdatedControl = __BuildControl__control23()
        __ctrl.Add(updatedControl)
    End Sub

    ''' <summary>
    ''' The default-values and config-editor radio buttons, next, both target the game panel, so
    ''' switching between the two modes redraws the same region.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control21() As AjaxSetting
        Dim setting As New AjaxSetting()
        setting.AjaxControlID = "RadioButtonGameServerDefaultValues"
        __BuildControl__control22(setting.UpdatedControls)
        Return setting
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control26() As AjaxUpdatedControl
        Dim updatedControl As New AjaxUpdatedControl()
        updatedControl.ControlID = "PanelCreateGameServer"
        Return updatedControl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control25(ByVal __ctrl As AjaxUpdatedControlsCollection)
        Dim updatedControl As AjaxUpdatedControl = __BuildControl__control26()
        __ctrl.Add(updatedControl)
    End Sub

    ''' <summary>
    ''' Pairs with RadioButtonGameServerDefaultValues, with the same target panel.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control24() As AjaxSetting
        Dim setting As New AjaxSetting()
        setting.AjaxControlID = "RadioButtonGameServerConfigEditor"
        __BuildControl__control25(setting.UpdatedControls)
        Return setting
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control29() As AjaxUpdatedControl
        Dim updatedControl As New AjaxUpdatedControl()
        updatedControl.ControlID = "PanelCreateVoiceServer"
        Return updatedControl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control28(ByVal __ctrl As AjaxUpdatedControlsCollection)
        Dim updatedControl As AjaxUpdatedControl = __BuildControl__control29()
        __ctrl.Add(updatedControl)
    End Sub

    ''' <summary>
    ''' Starts the voice group. Nine triggers in all refresh PanelCreateVoiceServer: package, two
    ''' server-kind radio buttons, server list, show-hidden, private, two config-mode radio buttons
    ''' and location.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control27() As AjaxSetting
        Dim setting As New AjaxSetting()
        setting.AjaxControlID = "DropDownListVoiceServerPackage"
        __BuildControl__control28(setting.UpdatedControls)
        Return setting
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control32() As AjaxUpdatedControl
        Dim updatedControl As New AjaxUpdatedControl()
        updatedControl.ControlID = "PanelCreateVoiceServer"
        Return updatedControl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control31(ByVal __ctrl As AjaxUpdatedControlsCollection)
        Dim updatedControl As AjaxUpdatedControl = __BuildControl__control32()
        __ctrl.Add(updatedControl)
    End Sub

    ''' <summary>
    ''' Both server-kind radio buttons, this one and RadioButtonCreateOtherVoiceServer, redraw the
    ''' voice panel, so switching kinds re-renders its contents.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control30() As AjaxSetting
        Dim setting As New AjaxSetting()
        setting.AjaxControlID = "RadioButtonCreateTeamSpeakServer"
        __BuildControl__control31(setting.UpdatedControls)
        Return setting
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control35() As AjaxUpdatedControl
        Dim updatedControl As New AjaxUpdatedControl()
        updatedControl.ControlID = "PanelCreateVoiceServer"
        Return updatedControl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control34(ByVal __ctrl As AjaxUpdatedControlsCollection)
        Dim updatedControl As AjaxUpdatedControl = __BuildControl__control35()
        __ctrl.Add(updatedControl)
    End Sub

    ''' <summary>
    ''' Second of the two server-kind radio buttons; its target is the same as the first one's.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control33() As AjaxSetting
        Dim setting As New AjaxSetting()
        setting.AjaxControlID = "RadioButtonCreateOtherVoiceServer"
        __BuildControl__control34(setting.UpdatedControls)
        Return setting
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control38() As AjaxUpdatedControl
        Dim updatedControl As New AjaxUpdatedControl()
        updatedControl.ControlID = "PanelCreateVoiceServer"
        Return updatedControl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control37(ByVal __ctrl As AjaxUpdatedControlsCollection)
        Dim updatedControl As AjaxUpdatedControl = __BuildControl__control38()
        __ctrl.Add(updatedControl)
    End Sub

    ''' <summary>
    ''' Picking a different voice server in the list re-renders PanelCreateVoiceServer.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control36() As AjaxSetting
        Dim setting As New AjaxSetting()
        setting.AjaxControlID = "DropDownListVoiceServers"
        __BuildControl__control37(setting.UpdatedControls)
        Return setting
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control41() As AjaxUpdatedControl
        Dim updatedControl As New AjaxUpdatedControl()
        updatedControl.ControlID = "PanelCreateGameServer"
        Return updatedControl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control40(ByVal __ctrl As AjaxUpdatedControlsCollection)
        Dim updatedControl As AjaxUpdatedControl = __BuildControl__control41()
        __ctrl.Add(updatedControl)
    End Sub

    ''' <summary>
    ''' This game-server checkbox sits among the voice settings in the add order, but its target is
    ''' PanelCreateGameServer, not the voice panel.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control39() As AjaxSetting
        Dim setting As New AjaxSetting()
        setting.AjaxControlID = "CheckBoxShowHiddenGameServers"
        __BuildControl__control40(setting.UpdatedControls)
        Return setting
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control44() As AjaxUpdatedControl
        Dim updatedControl As New AjaxUpdatedControl()
        updatedControl.ControlID = "PanelCreateVoiceServer"
        Return updatedControl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control43(ByVal __ctrl As AjaxUpdatedControlsCollection)
        Dim updatedControl As AjaxUpdatedControl = __BuildControl__control44()
        __ctrl.Add(updatedControl)
    End Sub

    ''' <summary>
    ''' The voice counterpart of the hidden-servers checkbox, refreshing the voice panel.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control42() As AjaxSetting
        Dim setting As New AjaxSetting()
        setting.AjaxControlID = "CheckBoxShowHiddenVoiceServers"
        __BuildControl__control43(setting.UpdatedControls)
        Return setting
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control47() As AjaxUpdatedControl
        Dim updatedControl As New AjaxUpdatedControl()
        updatedControl.ControlID = "PanelCreateVoiceServer"
        Return updatedControl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control46(ByVal __ctrl As AjaxUpdatedControlsCollection)
        Dim updatedControl As AjaxUpdatedControl = __BuildControl__control47()
        __ctrl.Add(updatedControl)
    End Sub

    ''' <summary>
    ''' Voice version of the private checkbox; it updates only PanelCreateVoiceServer.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control45() As AjaxSetting
        Dim setting As New AjaxSetting()
        setting.AjaxControlID = "CheckBoxVoiceServerPrivate"
        __BuildControl__control46(setting.UpdatedControls)
        Return setting
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control50() As AjaxUpdatedControl
        Dim updatedControl As New AjaxUpdatedControl()
        updatedControl.ControlID = "PanelCreateVoiceServer"
        Return updatedControl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control49(ByVal __ctrl As AjaxUpdatedControlsCollection)
        Dim updatedControl As AjaxUpdatedControl = __BuildControl__control50()
        __ctrl.Add(updatedControl)
    End Sub

    ''' <summary>
    ''' With RadioButtonVoiceServerConfigEditor, forms the voice panel's mode pair, in the same way
    ''' as the game pair.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control48() As AjaxSetting
        Dim setting As New AjaxSetting()
        setting.AjaxControlID = "RadioButtonVoiceServerDefaultValues"
        __BuildControl__control49(setting.UpdatedControls)
        Return setting
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control53() As AjaxUpdatedControl
        Dim updatedControl As New AjaxUpdatedControl()
        updatedControl.ControlID = "PanelCreateVoiceServer"
        Return updatedControl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control52(ByVal __ctrl As AjaxUpdatedControlsCollection)
        Dim updatedControl As AjaxUpdatedControl = __BuildControl__control53()
        __ctrl.Add(updatedControl)
    End Sub

    ''' <summary>
    ''' Second half of the voice config-mode pair.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control51() As AjaxSetting
        Dim setting As New AjaxSetting()
        setting.AjaxControlID = "RadioButtonVoiceServerConfigEditor"
        __BuildControl__control52(setting.UpdatedControls)
        Return setting
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control56() As AjaxUpdatedControl
        Dim updatedControl As New AjaxUpdatedControl()
        updatedControl.ControlID = "PanelCreateVoiceServer"
        Return updatedControl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control55(ByVal __ctrl As AjaxUpdatedControlsCollection)
        Dim updatedControl As AjaxUpdatedControl = __BuildControl__control56()
        __ctrl.Add(updatedControl)
    End Sub

    ''' <summary>
    ''' Last of the nine voice triggers; changing the voice location refreshes the voice panel.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control54() As AjaxSetting
        Dim setting As New AjaxSetting()
        setting.AjaxControlID = "DropDownListVoiceServerLocation"
        __BuildControl__control55(setting.UpdatedControls)
        Return setting
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control59() As AjaxUpdatedControl
        Dim updatedControl As New AjaxUpdatedControl()
        updatedControl.ControlID = "PanelAdvanced"
        Return updatedControl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control58(ByVal __ctrl As AjaxUpdatedControlsCollection)
        Dim updatedControl As AjaxUpdatedControl = __BuildControl__control59()
        __ctrl.Add(updatedControl)
    End Sub

    ''' <summary>
    ''' Starts the four triggers for PanelAdvanced: create now, create at a time, don't delete and
    ''' delete at a time. Each one refreshes only that panel.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control57() As AjaxSetting
        Dim setting As New AjaxSetting()
        setting.AjaxControlID = "RadioButtonCreateNow"
        __BuildControl__control58(setting.UpdatedControls)
        Return setting
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control62() As AjaxUpdatedControl
        Dim updatedControl As New AjaxUpdatedControl()
        updatedControl.ControlID = "PanelAdvanced"
        Return updatedControl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control61(ByVal __ctrl As AjaxUpdatedControlsCollection)
        Dim updatedControl As AjaxUpdatedControl = __BuildControl__control62()
        __ctrl.Add(updatedControl)
    End Sub

    ''' <summary>
    ''' Choosing a create time instead of creating now redraws PanelAdvanced, so controls in it that
    ''' depend on this choice are re-rendered.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control60() As AjaxSetting
        Dim setting As New AjaxSetting()
        setting.AjaxControlID = "RadioButtonCreateTime"
        __BuildControl__control61(setting.UpdatedControls)
        Return setting
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control65() As AjaxUpdatedControl
        Dim updatedControl As New AjaxUpdatedControl()
        updatedControl.ControlID = "PanelAdvanced"
        Return updatedControl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control64(ByVal __ctrl As AjaxUpdatedControlsCollection)
        Dim updatedControl As AjaxUpdatedControl = __BuildControl__control65()
        __ctrl.Add(updatedControl)
    End Sub

    ''' <summary>
    ''' First of the two deletion choices; both refresh PanelAdvanced.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control63() As AjaxSetting
        Dim setting As New AjaxSetting()
        setting.AjaxControlID = "RadioButtonDontDelete"
        __BuildControl__control64(setting.UpdatedControls)
        Return setting
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control68() As AjaxUpdatedControl
        Dim updatedControl As New AjaxUpdatedControl()
        updatedControl.ControlID = "PanelAdvanced"
        Return updatedControl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control67(ByVal __ctrl As AjaxUpdatedControlsCollection)
        Dim updatedControl As AjaxUpdatedControl = __BuildControl__control68()
        __ctrl.Add(updatedControl)
    End Sub

    ''' <summary>
    ''' Last setting built. It is added in the final position of the settings collection.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control66() As AjaxSetting
        Dim setting As New AjaxSetting()
        setting.AjaxControlID = "RadioButtonDeleteTime"
        __BuildControl__control67(setting.UpdatedControls)
        Return setting
    End Function

    ''' <summary>
    ''' Adds the settings in a fixed order: two owner, six game, seven voice, one game (show
    ''' hidden), two voice, then four advanced, 22 in total. Each Add keeps the object it is given,
    ''' so reusing the local variable does not overwrite earlier entries. To add a new trigger,
    ''' write a builder triple and add a matching Add here.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control2(ByVal __ctrl As AjaxSettingsCollection)
        Dim setting As AjaxSetting = __BuildControl__control3()
        __ctrl.Add(setting)
        setting = __BuildControl__control6()
        __ctrl.Add(setting)
        setting = __BuildControl__control9()
        __ctrl.Add(setting)
        setting = __BuildControl__control12()
        __ctrl.Add(setting)
        setting = __BuildControl__control15()
        __ctrl.Add(setting)
        setting = __BuildControl__control18()
        __ctrl.Add(setting)
        setting = __BuildControl__control21()
        __ctrl.Add(setting)
        setting = __BuildControl__control24()
        __ctrl.Add(setting)
        setting = __BuildControl__control27()
        __ctrl.Add(setting)
        setting = __BuildControl__control30()
        __ctrl.Add(setting)
        setting = __BuildControl__control33()
        __ctrl.Add(setting)
        setting = __BuildControl__control36()
        __ctrl.Add(setting)
        setting = __BuildControl__control39()
        __ctrl.Add(setting)
        setting = __BuildControl__control42()
        __ctrl.Add(setting)
        setting = __BuildControl__control45()
        __ctrl.Add(setting)
        setting = __BuildControl__control48()
        __ctrl.Add(setting)
        setting = __BuildControl__control51()
        __ctrl.Add(setting)
        setting = __BuildControl__control54()
        __ctrl.Add(setting)
        setting = __BuildControl__control57()
        __ctrl.Add(setting)
        setting = __BuildControl__control60()
        __ctrl.Add(setting)
        setting = __BuildControl__control63()
        __ctrl.Add(setting)
        setting = __BuildControl__control66()
        __ctrl.Add(setting)
    End Sub

    ''' <summary>
    ''' Telerik allows one RadAjaxManager per page, so a user control declares its AJAX links
    ''' through a RadAjaxManagerProxy, which hands them to that manager. The field is assigned
    ''' before the proxy is configured, and the ID is set through the Control cast before the 22
    ''' settings are loaded into proxy.AjaxSettings.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadAjaxManagerProxy1() As RadAjaxManagerProxy
        Dim proxy As New RadAjaxManagerProxy()
        RadAjaxManagerProxy1 = proxy
        CType(proxy, System.Web.UI.Control).ID = "RadAjaxManagerProxy1"
        __BuildControl__control2(proxy.AjaxSettings)
        Return proxy
    End Function
#End Region

#Region "Tabs"
    ''' <summary>
    ''' The field is assigned first, so the base class sees the same tab object that is configured
    ''' and returned. ApplyStyleSheetSkin applies the page's theme stylesheet skin to the tab. The
    ''' ID goes through IAttributeAccessor, the same route a markup attribute would take.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTabServiceOwner() As RadTab
        Dim tab As New RadTab()
        TabServiceOwner = tab
        CType(tab, System.Web.UI.Control).ApplyStyleSheetSkin(Me.Page)
        CType(tab, System.Web.UI.IAttributeAccessor).SetAttribute("ID", "TabServiceOwner")
        tab.Text = "Service Owner"
        ' PageViewID must match the ID of a RadPageView in the multipage linked to the tab strip.
        ' Selecting this tab then shows PageViewServiceOwner.
        tab.PageViewID = "PageViewServiceOwner"
        Return tab
    End Function

    ''' <summary>
    ''' Same steps as the service-owner tab, for the game-service page view. Its PageViewID must
    ''' match PageViewCreateGameServer exactly.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTabCreateGameServer() As RadTab
        Dim tab As New RadTab()
        TabCreateGameServer = tab
        CType(tab, System.Web.UI.Control).ApplyStyleSheetSkin(Me.Page)
        CType(tab, System.Web.UI.IAttributeAccessor).SetAttribute("ID", "TabCreateGameServer")
        tab.Text = "Create a Game Service"
        tab.PageViewID = "PageViewCreateGameServer"
        Return tab
    End Function

    ''' <summary>
    ''' Sets PageViewID before Text, unlike the first two tabs. Both are plain property assignments,
    ''' and the result is the same.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTabCreateVoiceServer() As RadTab
        Dim tab As New RadTab()
        TabCreateVoiceServer = tab
        CType(tab, System.Web.UI.Control).ApplyStyleSheetSkin(Me.Page)
        CType(tab, System.Web.UI.IAttributeAccessor).SetAttribute("ID", "TabCreateVoiceServer")
        tab.PageViewID = "PageViewCreateVoiceServer"
        tab.Text = "Create a Voice Service"
        Return tab
    End Function

    ''' <summary>
    ''' Fourth tab. PageViewAdvanced is the view holding the schedule radio buttons, whose settings
    ''' refresh PanelAdvanced.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTabAdvanced() As RadTab
        Dim tab As New RadTab()
        TabAdvanced = tab
        CType(tab, System.Web.UI.Control).ApplyStyleSheetSkin(Me.Page)
        CType(tab, System.Web.UI.IAttributeAccessor).SetAttribute("ID", "TabAdvanced")
        tab.PageViewID = "PageViewAdvanced"
        tab.Text = "Advanced"
        Return tab
    End Function
#End Region

End Class
End Namespace
