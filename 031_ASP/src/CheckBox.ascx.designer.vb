Option Strict On
Option Explicit On

Imports System.Web

Namespace ASP

Partial Public Class interface_base_usercontrols_dynamicforms_formbuilder_checkbox_ascx

    '''<summary>
    '''Profile property.
    '''</summary>
    Protected ReadOnly Property Profile() As System.Web.Profile.DefaultProfile
        Get
            Return CType(Me.Context.Profile,System.Web.Profile.DefaultProfile)
        End Get
    End Property

    '''<summary>
    '''SupportAutoEvents property.
    '''</summary>
    '''<remarks>
    '''Auto-generated property.
    '''</remarks>
    Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
        Get
            Return false
        End Get
    End Property

    '''<summary>
    '''ApplicationInstance property.
    '''</summary>
    Protected ReadOnly Property ApplicationInstance() As global_asax
        Get
            Return CType(Me.Context.ApplicationInstance,global_asax)
        End Get
    End Property

    '''<summary>
    '''LabelCheckBoxText control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents LabelCheckBoxText As Global.TCAdmin.SDK.Web.UI.Label

    '''<summary>
    '''TextBoxCheckBoxText control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents TextBoxCheckBoxText As Global.TCAdmin.SDK.Web.UI.TextBox

    '''<summary>
    '''LabelOnValue control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents LabelOnValue As Global.TCAdmin.SDK.Web.UI.Label

    '''<summary>
    '''TextBoxOnValue control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents TextBoxOnValue As Global.TCAdmin.SDK.Web.UI.TextBox

    '''<summary>
    '''LabelOffValue control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents LabelOffValue As Global.TCAdmin.SDK.Web.UI.Label

    '''<summary>
    '''TextBoxOffValue control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents TextBoxOffValue As Global.TCAdmin.SDK.Web.UI.TextBox
End Class
End Namespace
