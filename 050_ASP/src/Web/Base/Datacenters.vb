Namespace Web.Base
    ''' <summary>
    ''' Code-behind of ~/Interface/Base/Datacenters.aspx: the datacenters, in the Datacenters1 list.
    ''' </summary>
    Public Class Datacenters
        Inherits TCAdmin.SDK.Web.UI.Page

        Protected WithEvents Datacenters1 As Global.Web.Base.Datacenters1
    End Class
End Namespace
