''' <summary>
''' Code-behind of ~/Interface/Base/Themes.aspx: the custom themes, in the Themes1 list.
''' </summary>
Public Class Themes
    Inherits TCAdmin.SDK.Web.UI.Page

    Protected WithEvents Themes1 As Global.Web.Base.Themes1
End Class
