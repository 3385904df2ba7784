''' <summary>
''' Code-behind of the security settings page (~/Interface/Base/SecuritySettings.aspx): hosts the
''' SecuritySettings1 control, which shows and saves the security settings.
''' </summary>
Public Class SecuritySettings
    Inherits TCAdmin.SDK.Web.UI.Page

    Protected WithEvents SecuritySettings1 As Global.Web.Base.SecuritySettings1
End Class
