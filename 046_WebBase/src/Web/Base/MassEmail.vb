''' <summary>
''' Code-behind of the mass e-mail page (~/Interface/Base/MassEmail.aspx): hosts the MassEmail1
''' control.
''' </summary>
Public Class MassEmail
    Inherits TCAdmin.SDK.Web.UI.Page

    Protected WithEvents MassEmail1 As Global.Web.Base.MassEmail1
End Class
