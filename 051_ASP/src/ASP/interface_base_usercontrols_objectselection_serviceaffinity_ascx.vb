' Provides the ServiceAffinity user control on top of Web.Base.ServiceAffinity. It sets the
' virtual path and the shared string resource but adds no child controls of its own.
Namespace ASP
Public Class interface_base_usercontrols_objectselection_serviceaffinity_ascx
    Inherits Web.Base.ServiceAffinity
    Private Shared __initialized As Boolean
    
    Private Shared __stringResource As Object
    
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
    
    ''' <summary>
    ''' Nothing is added here, so the control tree holds only what the base class creates.
    ''' </summary>
    Private Sub BuildControlTree(ByVal __ctrl As interface_base_usercontrols_objectselection_serviceaffinity_ascx)
    End Sub
    
    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize()
        Me.SetStringResourcePointer(__stringResource, 0)
        Me.BuildControlTree(Me)
    End Sub
    
    Public Sub New()
        MyBase.New()
        Me.AppRelativeVirtualPath = "~/Interface/Base/UserControls/ObjectSelection/ServiceAffinity.ascx"
        ' The resource is read on the first construction only and is then shared through the
        ' Shared field.
        If Not __initialized Then
            __stringResource = Me.ReadStringResource()
            __initialized = True
        End If
    End Sub
End Class
End Namespace
