Namespace Web.GameHosting
    ''' <summary>
    ''' Code-behind of the batch delete tool of the game tools
    ''' (~/Interface/GameHosting/UserControls/ProcessBatchDelete.ascx): deletes the game services of the
    ''' servers chosen.
    ''' </summary>
    Public Class ProcessBatchDelete
        Inherits TCAdmin.SDK.Web.UI.UserControl

        Protected WithEvents LabelServers As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents Servers1 As Web.Base.ServerSelection
        Protected WithEvents LabelGame As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents DropDownListGame As TCAdmin.SDK.Web.UI.DropDownList
        Protected WithEvents LabelServices As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents ListBoxServices As TCAdmin.SDK.Web.UI.ListBox
    End Class
End Namespace
