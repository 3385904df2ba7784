''' <summary>
''' Code-behind of the home page (~/Interface/Base/Home.aspx): hosts the Home1 control.
''' </summary>
Public Class Home
    Inherits TCAdmin.SDK.Web.UI.Page

    Protected WithEvents Home1 As Global.Web.Base.Home1
End Class
