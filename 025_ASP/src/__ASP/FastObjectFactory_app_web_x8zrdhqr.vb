Namespace __ASP
    ''' <summary>
    ''' Creates new instances of two user control classes through shared methods that return each
    ''' one typed as Object.
    ''' </summary>
    Friend Class FastObjectFactory_app_web_x8zrdhqr
        ''' <summary>
        ''' The private constructor blocks instantiation, so callers use only the shared methods.
        ''' </summary>
        Private Sub New()
        End Sub
        Public Shared Function Create_ASP_interface_tcadminftp_usercontrols_serverdetails_ascx() As Object
            Return New Global.ASP.interface_tcadminftp_usercontrols_serverdetails_ascx()
        End Function
        Public Shared Function Create_ASP_interface_tcadminftp_usercontrols_userdetails_ascx() As Object
            Return New Global.ASP.interface_tcadminftp_usercontrols_userdetails_ascx()
        End Function
    End Class
End Namespace
