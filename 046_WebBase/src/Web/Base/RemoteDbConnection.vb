''' <summary>
''' Code-behind of the remote database connection page (~/Interface/Base/RemoteDbConnection.aspx):
''' hosts the RemoteDbConnection1 control, which keeps the remote database connection settings.
''' </summary>
Public Class RemoteDbConnection
    Inherits TCAdmin.SDK.Web.UI.Page

    Protected WithEvents RemoteDbConnection1 As Global.Web.Base.RemoteDbConnection1
End Class
