Imports TCAdmin.SDK.Objects

Namespace Web.Base
    ''' <summary>
    ''' Code-behind of the user picker (~/Interface/Base/UserControls/ObjectSelection/Users.ascx): a
    ''' drop-down list of the users the signed-in user manages (value: the user id). Bound on first
    ''' load unless AutoDataBind is turned off (the parent then binds it).
    ''' </summary>
    Public Class Users2
        Inherits TCAdmin.SDK.Web.UI.UserControl

        Protected WithEvents RadAjaxManagerProxy1 As Telerik.Web.UI.RadAjaxManagerProxy
        Protected WithEvents AdvancedDropDownList1 As Global.Web.Base.AdvancedDropDownList
        Protected WithEvents CheckBoxShowAllUsers As TCAdmin.SDK.Web.UI.CheckBox

        Public Property AutoDataBind As Boolean = True

        Protected Overrides Sub OnLoad(e As EventArgs)
            MyBase.OnLoad(e)
            Dim manager As User = TCAdmin.SDK.Web.Session.GetCurrentUser()
            Me.AdvancedDropDownList1.DataSource = ObjectBase.GetList(Of User)().FindAll(Function(u) UserSelection.CanManage(manager, u))
            Me.AdvancedDropDownList1.AutoDataBind = Me.AutoDataBind
        End Sub
    End Class
End Namespace
