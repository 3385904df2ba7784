''' <summary>
''' Code-behind of the company information page (~/Interface/Base/CompanyInfo.aspx): hosts the
''' CompanyInfo1 control, which shows and saves the company information.
''' </summary>
Public Class CompanyInfo
    Inherits TCAdmin.SDK.Web.UI.Page

    Protected WithEvents CompanyInfo1 As Global.Web.Base.CompanyInfo1
End Class
