Option Strict On
Option Explicit On

Namespace ASP
    
'''<summary>
'''interface_gamehosting_usercontrols_userpackagedetails_ascx class.
'''</summary>
Partial Public Class interface_gamehosting_usercontrols_userpackagedetails_ascx
    
    '''<summary>
    '''Profile property.
    '''</summary>
    Protected ReadOnly Property Profile() As Global.System.Web.Profile.DefaultProfile
        Get
            Return CType(Me.Context.Profile,Global.System.Web.Profile.DefaultProfile)
        End Get
    End Property
End Class
End Namespace
