' Binds the GameUpdates1 user control to its markup path and gives typed access to the request's
' profile and application object. Each instance sets the path, but only the first instance in the
' application domain reads the string resource, which later instances share.
Namespace ASP
<System.Runtime.CompilerServices.CompilerGlobalScope()>
Partial Class interface_gamehosting_usercontrols_gameupdates_ascx
    Inherits Global.Web.GameHosting.GameUpdates1

    Private Shared __initialized As Boolean
    Private Shared __stringResource As Object

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Sub New()
        Me.AppRelativeVirtualPath = "~/Interface/GameHosting/UserControls/GameUpdates.ascx"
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
            ' Returning False means page events are not hooked up by method name, so handlers must
            ' be attached explicitly.
            Return False
        End Get
    End Property

    Protected ReadOnly Property ApplicationInstance As global_asax
        Get
            Return CType(Me.Context.ApplicationInstance, global_asax)
        End Get
    End Property

End Class
End Namespace
