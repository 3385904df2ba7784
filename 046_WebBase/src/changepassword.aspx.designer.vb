Option Strict On
Option Explicit On


Partial Public Class ChangePassword

    '''<summary>
    '''ChangePassword1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ChangePassword1 As Global.Web.Base.ChangePassword1
End Class
