Namespace Web.Support
    ''' <summary>
    ''' Code-behind of the support part of a sub user's form (~/Interface/Support/UserControls/SubUserDetails.ascx):
    ''' whether the sub user may view, and create and update, its parent's support tickets. No page of
    ''' the files loads it.
    ''' </summary>
    Public Class SubUserDetails
        Inherits TCAdmin.SDK.Web.UI.UserControl

        Protected WithEvents CheckBoxViewSupportTickets As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents CheckBoxCreateSupportTickets As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents PanelContainer As TCAdmin.SDK.Web.UI.Panel
    End Class
End Namespace
