' Sets up the combo-box form-item control and gives it a single child, an item-source user
' control, when the framework initializes it. FrameworkInitialize runs the base setup first and
' then __BuildControlTree. __BuildControlTree gets the child from __BuildControlItemSource1 and
' attaches it through IParserAccessor. No render delegate is installed, so that child is written
' by ordinary child rendering.
Namespace ASP
    <System.Runtime.CompilerServices.CompilerGlobalScope()>
    Public Class interface_base_usercontrols_dynamicforms_formbuilder_combobox_ascx
        Inherits Web.Base.ComboBoxFormItem

        Private Shared __initialized As Boolean

        <System.Diagnostics.DebuggerNonUserCode()>
        Public Sub New()
            MyBase.New()
            ' Relative URLs and resources used by this control resolve against the folder of this
            ' markup path.
            Me.AppRelativeVirtualPath = "~/Interface/Base/UserControls/DynamicForms/FormBuilder/ComboBox.ascx"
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
                ' False turns off name-based binding of handlers such as Page_Load, so any such
                ' handler has to be attached explicitly.
                Return False
            End Get
        End Property

        Protected ReadOnly Property ApplicationInstance() As global_asax
            Get
                Return CType(Me.Context.ApplicationInstance, global_asax)
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlItemSource1() As interface_base_usercontrols_dynamicforms_formbuilder_common_itemsource_ascx
            Dim control As New interface_base_usercontrols_dynamicforms_formbuilder_common_itemsource_ascx()
            ' The member is assigned before initialization, so it refers to the same instance that
            ' is configured below and added to the tree.
            ItemSource1 = control
            ' Binds the new child user control to this control's page before it gets its ID and is
            ' attached.
            control.InitializeAsUserControl(Me.Page)
            control.ID = "ItemSource1"
            Return control
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControlTree(ByVal __ctrl As interface_base_usercontrols_dynamicforms_formbuilder_combobox_ascx)
            Dim itemSource As interface_base_usercontrols_dynamicforms_formbuilder_common_itemsource_ascx = Me.__BuildControlItemSource1()
            Dim parser As System.Web.UI.IParserAccessor = __ctrl
            parser.AddParsedSubObject(itemSource)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Protected Overrides Sub FrameworkInitialize()
            MyBase.FrameworkInitialize()
            Me.__BuildControlTree(Me)
        End Sub
    End Class
End Namespace
