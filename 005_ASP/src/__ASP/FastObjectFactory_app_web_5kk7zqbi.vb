Namespace __ASP
Friend Class FastObjectFactory_app_web_5kk7zqbi

    ''' <summary>
    ''' The private constructor stops instances of this class from being created, so its shared
    ''' function is the only way to use it.
    ''' </summary>
    Private Sub New()
    End Sub

    '''<summary>
    '''Create_ASP_interface_gamehosting_usercontrols_widgets_gametrackerdotcomwidget_ascx() Method.
    '''</summary>
    Public Shared Function Create_ASP_interface_gamehosting_usercontrols_widgets_gametrackerdotcomwidget_ascx() As Object
        ' Each call builds a fresh control instance and returns it typed as Object, so callers
        ' must cast it before using its members.
        Return New ASP.interface_gamehosting_usercontrols_widgets_gametrackerdotcomwidget_ascx()
    End Function
End Class
End Namespace
