' Declares the header form item's user control, which adds no child controls: its tree builder is
' empty, so after the base FrameworkInitialize runs, the control's content and rendering come
' entirely from HeaderFormItem.
Imports Web.Base
Namespace ASP
<System.Runtime.CompilerServices.CompilerGlobalScope()>
Public Class interface_base_usercontrols_dynamicforms_formbuilder_header_ascx
    Inherits HeaderFormItem

    Private Shared __initialized As Boolean

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Sub New()
        Me.AppRelativeVirtualPath = "~/Interface/Base/UserControls/DynamicForms/FormBuilder/Header.ascx"
        If Not __initialized Then
            __initialized = True
        End If
    End Sub

    ''' <summary>
    ''' Empty, so no children or render delegate are installed.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControlTree(ByVal __ctrl As interface_base_usercontrols_dynamicforms_formbuilder_header_ascx)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize()
        __BuildControlTree(Me)
    End Sub

End Class
End Namespace
