' Builds a user control whose only children are a drop-down list and a trailing line break. The
' list uses the Name field as its text and RoleId as its value. FrameworkInitialize runs the base
' setup and then __BuildControlTree. __BuildControlTree gets the list from
' __BuildControlAdvancedDropDownList1, which stores it in the inherited AdvancedDropDownList1
' field so the base class works with the same instance that is added as a child.
Namespace ASP
    <System.Runtime.CompilerServices.CompilerGlobalScope()>
    Public Class interface_base_usercontrols_objectselection_roles_ascx
        Inherits Web.Base.Roles2

        ''' <summary>
        ''' Shared by every instance: the first constructor call sets it to True, and it stays True
        ''' for the life of the application domain.
        ''' </summary>
        Private Shared __initialized As Boolean

        <System.Diagnostics.DebuggerNonUserCode()>
        Public Sub New()
            MyBase.New()
            ' Records where this control's markup lives; ASP.NET resolves the control's relative
            ' URLs against this path.
            Me.AppRelativeVirtualPath = "~/Interface/Base/UserControls/ObjectSelection/Roles.ascx"
            If Not __initialized Then
                __initialized = True
            End If
        End Sub

        Protected ReadOnly Property Profile() As System.Web.Profile.DefaultProfile
            Get
                Return CType(Me.Context.Profile, System.Web.Profile.DefaultProfile)
            End Get
        End Property

        ''' <summary>
        ''' False means handlers such as Page_Load are not wired up by method name, so handlers must
        ''' be attached explicitly.
        ''' </summary>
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
        Private Function __BuildControlAdvancedDropDownList1() As interface_base_usercontrols_objectselection_advanceddropdownlist_ascx
            Dim dropDown As interface_base_usercontrols_objectselection_advanceddropdownlist_ascx = New interface_base_usercontrols_objectselection_advanceddropdownlist_ascx()
            Me.AdvancedDropDownList1 = dropDown
            ' The list is created in code rather than parsed, so this call attaches it to the page
            ' and runs its own initialization before the properties below are set.
            dropDown.InitializeAsUserControl(Me.Page)
            dropDown.ID = "AdvancedDropDownList1"
            dropDown.DataTextField = "Name"
            dropDown.DataValueField = "RoleId"
            dropDown.AutoDataBind = True
            dropDown.LoadOnDemand = False
            dropDown.ShowDropDownOnTextboxClick = True
            Return dropDown
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControlTree(ByVal __ctrl As interface_base_usercontrols_objectselection_roles_ascx)
            Dim dropDown As interface_base_usercontrols_objectselection_advanceddropdownlist_ascx = Me.__BuildControlAdvancedDropDownList1()
            Dim parser As System.Web.UI.IParserAccessor = __ctrl
            parser.AddParsedSubObject(dropDown)
            ' The line break becomes Controls(1), after the list at Controls(0).
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Protected Overrides Sub FrameworkInitialize()
            MyBase.FrameworkInitialize()
            Me.__BuildControlTree(Me)
        End Sub
    End Class
End Namespace
