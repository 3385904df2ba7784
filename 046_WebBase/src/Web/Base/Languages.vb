''' <summary>
''' Code-behind of ~/Interface/Base/Languages.aspx: the languages, in the Languages1 list.
''' </summary>
Public Class Languages
    Inherits TCAdmin.SDK.Web.UI.Page

    Protected WithEvents Languages1 As Global.Web.Base.Languages1
End Class
