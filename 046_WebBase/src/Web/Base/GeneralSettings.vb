''' <summary>
''' Code-behind of the general settings page (~/Interface/Base/GeneralSettings.aspx): hosts the
''' GeneralSettings1 control, the site map of the system settings pages.
''' </summary>
Public Class GeneralSettings
    Inherits TCAdmin.SDK.Web.UI.Page

    Protected WithEvents GeneralSettings1 As Global.Web.Base.GeneralSettings1
End Class
