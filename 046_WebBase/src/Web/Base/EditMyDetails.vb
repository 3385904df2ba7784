''' <summary>
''' Code-behind of the my details page (~/Interface/Base/EditMyDetails.aspx): hosts the UserDetails1
''' control, which edits the signed-in user's own details on a page without ?userid=.
''' </summary>
Public Class EditMyDetails
    Inherits TCAdmin.SDK.Web.UI.Page

    Protected WithEvents UserDetails1 As Global.Web.Base.UserDetails
End Class
