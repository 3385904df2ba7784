''' <summary>
''' Code-behind of the grid settings dialog (~/Interface/Base/GridSettingsDialog.aspx): the
''' GridSettingsDialog1 control chooses the columns of the grids of a class.
''' </summary>
Public Class GridSettingsDialog
    Inherits TCAdmin.SDK.Web.UI.Page

    Protected WithEvents GridSettingsDialog1 As Global.Web.Base.GridSettingsDialog1
End Class
