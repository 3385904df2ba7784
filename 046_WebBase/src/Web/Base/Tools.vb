''' <summary>
''' Code-behind of the tools page (~/Interface/Base/Tools.aspx): hosts the Tools1 control, whose
''' tool converts the panel's database to MySQL.
''' </summary>
Public Class Tools
    Inherits TCAdmin.SDK.Web.UI.Page

    Protected WithEvents Tools1 As Global.Web.Base.Tools1
End Class
