Option Strict On
Option Explicit On


Partial Public Class PermissionsBuilder

    '''<summary>
    '''TextBoxSource control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents TextBoxSource As TCAdmin.SDK.Web.UI.TextBox

    '''<summary>
    '''TextBoxUpdatedSource control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents TextBoxUpdatedSource As TCAdmin.SDK.Web.UI.TextBox

    '''<summary>
    '''ButtonParse control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ButtonParse As TCAdmin.SDK.Web.UI.Button

    '''<summary>
    '''ButtonGetSource control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ButtonGetSource As TCAdmin.SDK.Web.UI.Button

    '''<summary>
    '''RepeaterGroups control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents RepeaterGroups As System.Web.UI.WebControls.Repeater

    '''<summary>
    '''PanelContainer control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents PanelContainer As TCAdmin.SDK.Web.UI.Panel
End Class
