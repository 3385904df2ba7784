' Builds a user control whose only child is an advanced drop-down list that binds display text
' from "NameWithVersion" and item values from "TeamSpeakId". When ASP.NET calls
' FrameworkInitialize, base initialization runs first. Then __BuildControlTree creates the
' drop-down through __BuildControlAdvancedDropDownList1, stores it in AdvancedDropDownList1,
' configures it and adds it as a parsed child. Profile and ApplicationInstance cast the current
' context's objects to their typed forms.
Namespace ASP

    <System.Runtime.CompilerServices.CompilerGlobalScope()>
    Public Class interface_gamehosting_usercontrols_objectselection_teamspeakserver_ascx
        Inherits Global.Web.GameHosting.TeamSpeakServer

        Private Shared __initialized As Boolean

        <System.Diagnostics.DebuggerNonUserCode()>
        Public Sub New()
            MyBase.New()
            Me.AppRelativeVirtualPath = "~/Interface/GameHosting/UserControls/ObjectSelection/TeamSpeakServer.ascx"
            ' The shared flag is flipped on the first construction and stays set for all later
            ' instances; nothing else in this class reads it.
            If Not __initialized Then
                __initialized = True
            End If
        End Sub

        Protected ReadOnly Property Profile() As System.Web.Profile.DefaultProfile
            Get
                ' CType throws InvalidCastException if the context's profile is not a
                ' DefaultProfile.
                Return CType(Me.Context.Profile, System.Web.Profile.DefaultProfile)
            End Get
        End Property

        Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
            Get
                ' Returning False stops ASP.NET from wiring handlers such as Page_Load to events
                ' by their names for this control.
                Return False
            End Get
        End Property

        Protected ReadOnly Property ApplicationInstance() As global_asax
            Get
                Return CType(Me.Context.ApplicationInstance, global_asax)
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlAdvancedDropDownList1() As interface_base_usercontrols_objectselection_advanceddropdownlist_ascx
            Dim dropDown As interface_base_usercontrols_objectselection_advanceddropdownlist_ascx = New interface_base_usercontrols_objectselection_advanceddropdownlist_ascx()
            ' The reference is stored before configuration, so AdvancedDropDownList1 points at the
            ' same instance that is placed in the control tree.
            Me.AdvancedDropDownList1 = dropDown
            dropDown.InitializeAsUserControl(Me.Page)
            dropDown.ID = "AdvancedDropDownList1"
            dropDown.DataTextField = "NameWithVersion"
            dropDown.DataValueField = "TeamSpeakId"
            ' With AutoDataBind on and LoadOnDemand off, the list gets its items up front rather
            ' than when the user opens it.
            dropDown.AutoDataBind = True
            dropDown.LoadOnDemand = False
            dropDown.ShowDropDownOnTextboxClick = True
            Return dropDown
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControlTree(ByVal __ctrl As interface_gamehosting_usercontrols_objectselection_teamspeakserver_ascx)
            Dim dropDown As interface_base_usercontrols_objectselection_advanceddropdownlist_ascx = Me.__BuildControlAdvancedDropDownList1()
            Dim parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
            ' Adding the drop-down as a parsed sub-object makes it this control's only child.
            parser.AddParsedSubObject(dropDown)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Protected Overrides Sub FrameworkInitialize()
            ' The base initialization must run before the child tree is built on top of it.
            MyBase.FrameworkInitialize()
            Me.__BuildControlTree(Me)
        End Sub

    End Class

End Namespace
