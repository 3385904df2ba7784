' Binds the ProcessRestartServices user control to its markup path and exposes the current profile
' and application instance under their concrete types. Every construction records the path, while
' the string resource is loaded once and kept in shared fields.
Namespace ASP
<System.Runtime.CompilerServices.CompilerGlobalScope()>
Partial Public Class interface_gamehosting_usercontrols_processrestartservices_ascx
    Inherits Global.Web.GameHosting.ProcessRestartServices

    Private Shared __initialized As Boolean
    Private Shared __stringResource As Object

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Sub New()
        Me.AppRelativeVirtualPath = "~/Interface/GameHosting/UserControls/ProcessRestartServices.ascx"
        ' The shared flag makes later instances skip the read and reuse the stored resource.
        If Not __initialized Then
            __stringResource = Me.ReadStringResource()
            __initialized = True
        End If
    End Sub

    Protected ReadOnly Property Profile As Global.System.Web.Profile.DefaultProfile
        Get
            Return CType(Me.Context.Profile, Global.System.Web.Profile.DefaultProfile)
        End Get
    End Property

    Protected Overrides ReadOnly Property SupportAutoEvents As Boolean
        Get
            Return False
        End Get
    End Property

    Protected ReadOnly Property ApplicationInstance As global_asax
        Get
            ' CType throws InvalidCastException if the running application object is not a
            ' global_asax.
            Return CType(Me.Context.ApplicationInstance, global_asax)
        End Get
    End Property

End Class
End Namespace
