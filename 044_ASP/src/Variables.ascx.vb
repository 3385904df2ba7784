' Builds a user control that wraps one nested variables control, followed by a rendered line
' break. When ASP.NET calls FrameworkInitialize, base initialization runs first, and then
' __BuildControlTree creates the inner control through __BuildControlVariables1. That inner
' control is stored in Variables1, tied to the page and given the ID "Variables1". It is then
' added as a parsed child ahead of the line break. Auto-event wiring is disabled, and Profile and
' ApplicationInstance return typed casts of the current context's objects.
Namespace ASP

    <System.Runtime.CompilerServices.CompilerGlobalScope()>
    Public Class interface_gamehosting_usercontrols_objectselection_variables_ascx
        Inherits Global.Web.GameHosting.Variables

        Private Shared __initialized As Boolean

        <System.Diagnostics.DebuggerNonUserCode()>
        Public Sub New()
            MyBase.New()
            Me.AppRelativeVirtualPath = "~/Interface/GameHosting/UserControls/ObjectSelection/Variables.ascx"
            ' The shared flag is set once, on the first construction, and is not read anywhere
            ' else in this class.
            If Not __initialized Then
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
        Private Function __BuildControlVariables1() As interface_base_usercontrols_objectselection_variables_ascx
            Dim variablesControl As interface_base_usercontrols_objectselection_variables_ascx = New interface_base_usercontrols_objectselection_variables_ascx()
            ' Variables1 is assigned before initialization, so it refers to the same instance that
            ' is added to the tree.
            Me.Variables1 = variablesControl
            variablesControl.InitializeAsUserControl(Me.Page)
            variablesControl.ID = "Variables1"
            Return variablesControl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControlTree(ByVal __ctrl As interface_gamehosting_usercontrols_objectselection_variables_ascx)
            Dim variablesControl As interface_base_usercontrols_objectselection_variables_ascx = Me.__BuildControlVariables1()
            Dim parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
            parser.AddParsedSubObject(variablesControl)
            ' The order of these calls is the render order, so the CRLF literal always follows the
            ' variables control's output.
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Protected Overrides Sub FrameworkInitialize()
            MyBase.FrameworkInitialize()
            Me.__BuildControlTree(Me)
        End Sub

    End Class

End Namespace
