Imports TCAdmin.SDK.Objects

Namespace Web.Base
    ''' <summary>
    ''' Code-behind of the user picker (~/Interface/Base/UserControls/ObjectSelection/Users.ascx): a
    ''' list of the users the signed-in user may manage (all users with SkipSecurityOnBind), the
    ''' administrators, sub administrators and the signed-in user left out as the Show properties
    ''' say. SelectedValue is the chosen UserId; a value set before the list is bound is chosen once
    ''' it is. The browser-side list loaded its users on demand, all of them once "Show all users"
    ''' was ticked; the stand-in list holds them all from the start, so that box is not drawn. As the
    ''' browser-side list started empty, the list starts with an empty entry (value 0: no user), chosen
    ''' until a user is. With AutoDataBind turned off the parent binds it.
    ''' </summary>
    Public Class Users2
        Inherits TCAdmin.SDK.Web.UI.UserControl

        Protected WithEvents RadAjaxManagerProxy1 As Telerik.Web.UI.RadAjaxManagerProxy
        Protected WithEvents AdvancedDropDownList1 As Global.Web.Base.AdvancedDropDownList
        Protected WithEvents CheckBoxShowAllUsers As TCAdmin.SDK.Web.UI.CheckBox

        Private _selectedValue As String

        Public Property AutoDataBind As Boolean = True
        Public Property EnableShowAll As Boolean = True
        Public Property ShowCurrentUser As Boolean = True
        Public Property ShowSubAdmins As Boolean = True
        Public Property ShowAdmins As Boolean = True
        Public Property SkipSecurityOnBind As Boolean

        Public Property ToolTip As String
            Get
                Return Me.AdvancedDropDownList1.ToolTip
            End Get
            Set(value As String)
                Me.AdvancedDropDownList1.ToolTip = value
            End Set
        End Property

        Public Property AutoPostBack As Boolean
            Get
                Return Me.AdvancedDropDownList1.DropDownList.AutoPostBack
            End Get
            Set(value As Boolean)
                Me.AdvancedDropDownList1.DropDownList.AutoPostBack = value
            End Set
        End Property

        Public Property SelectedValue As String
            Get
                Return Me.AdvancedDropDownList1.DropDownList.SelectedValue
            End Get
            Set(value As String)
                _selectedValue = value
                If Me.AdvancedDropDownList1.DropDownList.Items.FindByValue(If(value, String.Empty)) IsNot Nothing Then Me.AdvancedDropDownList1.DropDownList.SelectedValue = value
            End Set
        End Property

        Protected Overrides Sub OnLoad(e As EventArgs)
            MyBase.OnLoad(e)
            Me.CheckBoxShowAllUsers.Visible = False
            Me.AdvancedDropDownList1.AutoDataBind = False
            If Me.AutoDataBind AndAlso Me.ViewState("Bound") Is Nothing Then Me.DataBind()
        End Sub

        Public Overrides Sub DataBind()
            Dim current As User = TCAdmin.SDK.Web.Session.GetCurrentUser()
            Me.AdvancedDropDownList1.DataSource = ObjectBase.GetList(Of User)().FindAll(Function(u) _
                (Me.SkipSecurityOnBind OrElse (current IsNot Nothing AndAlso UserSelection.CanManage(current, u))) AndAlso
                (Me.ShowAdmins OrElse u.UserType <> UserType.Admin) AndAlso (Me.ShowSubAdmins OrElse u.UserType <> UserType.SubAdmin) AndAlso
                (Me.ShowCurrentUser OrElse current Is Nothing OrElse u.Id <> current.Id))
            Me.AdvancedDropDownList1.DataBind()
            Me.AdvancedDropDownList1.DropDownList.Items.Insert(0, New System.Web.UI.WebControls.ListItem(String.Empty, "0"))
            Me.ViewState("Bound") = True
            Me.SelectedValue = _selectedValue
        End Sub
    End Class
End Namespace
