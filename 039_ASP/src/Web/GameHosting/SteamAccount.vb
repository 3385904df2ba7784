Namespace Web.GameHosting
    ''' <summary>
    ''' Code-behind of ~/Interface/GameHosting/SteamAccount.aspx: the SteamAccount1 control holds the
    ''' Steam account that game updates use.
    ''' </summary>
    Public Class SteamAccount
        Inherits TCAdmin.SDK.Web.UI.Page

        Protected WithEvents SteamAccount1 As Global.Web.GameHosting.SteamAccount1
    End Class
End Namespace
