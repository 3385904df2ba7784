' Creates each of the five object-selection user controls through a Shared function that calls the
' control's parameterless constructor and returns the new instance typed as Object.
Namespace __ASP
    Friend Class FastObjectFactory_app_web_oasu2eb6
        ''' <summary>
        ''' The private constructor prevents instances of the factory itself; only its Shared
        ''' members are used.
        ''' </summary>
        Private Sub New()
        End Sub
        Public Shared Function Create_ASP_interface_base_usercontrols_objectselection_variables_ascx() As Object
            Dim o As Object = New ASP.interface_base_usercontrols_objectselection_variables_ascx
            Return o
        End Function
        ''' <summary>
        ''' Each call builds a new control, so the constructor's one-time resource load runs only
        ''' for the first instance made.
        ''' </summary>
        Public Shared Function Create_ASP_interface_base_usercontrols_objectselection_datetime_ascx() As Object
            Dim o As Object = New ASP.interface_base_usercontrols_objectselection_datetime_ascx
            Return o
        End Function
        Public Shared Function Create_ASP_interface_base_usercontrols_objectselection_serviceaffinity_ascx() As Object
            Dim o As Object = New ASP.interface_base_usercontrols_objectselection_serviceaffinity_ascx
            Return o
        End Function
        Public Shared Function Create_ASP_interface_base_usercontrols_objectselection_advanceddropdownlist_ascx() As Object
            Dim o As Object = New ASP.interface_base_usercontrols_objectselection_advanceddropdownlist_ascx
            Return o
        End Function
        Public Shared Function Create_ASP_interface_base_usercontrols_objectselection_serverfilesystembrowser_ascx() As Object
            Dim o As Object = New ASP.interface_base_usercontrols_objectselection_serverfilesystembrowser_ascx
            Return o
        End Function
    End Class
End Namespace
