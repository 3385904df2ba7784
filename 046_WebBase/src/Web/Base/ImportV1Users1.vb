''' <summary>
''' Code-behind of the page that imports version-1 users (~/Interface/Base/ImportV1Users.aspx):
''' hosts the ImportV1Users1 control.
''' </summary>
Public Class ImportV1Users1
    Inherits TCAdmin.SDK.Web.UI.Page

    Protected WithEvents ImportV1Users1 As Global.Web.Base.ImportV1Users
End Class
