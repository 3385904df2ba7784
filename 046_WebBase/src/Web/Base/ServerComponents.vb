''' <summary>
''' Code-behind of ~/Interface/Base/ServerComponents.aspx: the ServerComponents1 list of the components of the server of ?serverid=.
''' </summary>
Public Class ServerComponents
    Inherits TCAdmin.SDK.Web.UI.Page

    Protected WithEvents ServerComponents1 As Global.Web.Base.ServerComponents1
End Class
