Namespace Web.Support
    ''' <summary>
    ''' Code-behind of ~/Interface/Support/SupportSettings.aspx: the support settings and departments, in
    ''' the SupportSettings1 form.
    ''' </summary>
    Public Class SupportSettings
        Inherits TCAdmin.SDK.Web.UI.Page

        Protected WithEvents SupportSettings1 As Global.Web.Support.SupportSettings1
    End Class
End Namespace
