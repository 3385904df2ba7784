Option Strict On
Option Explicit On


Partial Public Class ServerIps

    '''<summary>
    '''ServerIps1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ServerIps1 As Global.Web.Base.ServerIps1
End Class
