''' <summary>
''' Code-behind of the API settings page (~/Interface/Base/ApiSettings.aspx): hosts the ApiSettings1
''' control, which shows and saves the API settings.
''' </summary>
Public Class ApiSettings1
    Inherits TCAdmin.SDK.Web.UI.Page

    Protected WithEvents ApiSettings1 As Global.Web.Base.ApiSettings
End Class
