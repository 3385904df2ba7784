Imports System.Data
Imports System.Web.UI.HtmlControls
Imports TCAdmin.SDK.Objects

Namespace Web.Base
    ''' <summary>
    ''' Code-behind of the role form (~/Interface/Base/UserControls/RoleDetails.ascx). The roles are
    ''' those of the user of ?userid= (a user's own roles, for its users) or, without it, the
    ''' system's. With NewRoleMode it creates a role; without it, it edits the role of ?roleid=, shows
    ''' its members and can delete it. The permissions are a tree of the modules and their pages (the
    ''' pages every user opens left out); a user's own role offers only the pages its owner opens.
    ''' </summary>
    Public Class RoleDetails
        Inherits TCAdmin.SDK.Web.UI.UserControl

        Protected WithEvents RadAjaxManager1 As Telerik.Web.UI.RadAjaxManagerProxy
        Protected WithEvents TabRoleInfo As Telerik.Web.UI.RadTab
        Protected WithEvents TabResellerOptions As Telerik.Web.UI.RadTab
        Protected WithEvents TabRoleMembers As Telerik.Web.UI.RadTab
        Protected WithEvents RadTabStripRoleDetails As Telerik.Web.UI.RadTabStrip
        Protected WithEvents TabToolBar1 As Global.Web.Base.TabToolBar
        Protected WithEvents LabelRoleOwnerId As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents LabelRoleOwnerIdDisplay As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents HyperLinkOwnerIdDisplay As TCAdmin.SDK.Web.UI.HyperLink
        Protected WithEvents TROwnerInfo As HtmlTableRow
        Protected WithEvents LabelRoleName As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxRoleName As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents RequiredFieldValidatorRoleName As TCAdmin.SDK.Web.UI.RequiredFieldValidator
        Protected WithEvents CheckBoxIsSubAdminRole As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents TRIsSubAdminRole As HtmlTableRow
        Protected WithEvents CheckBoxRoleEnabled As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents LabelPermissions As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents RadTreeViewPermissions As Telerik.Web.UI.RadTreeView
        Protected WithEvents RecordInformation1 As Global.Web.Base.RecordInformation
        Protected WithEvents PageViewRoleInformation As Telerik.Web.UI.RadPageView
        Protected WithEvents LabelThemeLimit As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents NumericTextBoxThemeLimit As TCAdmin.SDK.Web.UI.NumericTextBox
        Protected WithEvents PageViewResellerOptions As Telerik.Web.UI.RadPageView
        Protected WithEvents GridMembers As Global.Web.Base.Users1
        Protected WithEvents PageViewRoleMembers As Telerik.Web.UI.RadPageView
        Protected WithEvents RadMultiPageRoleDetails As Telerik.Web.UI.RadMultiPage
        Protected WithEvents PanelContainer As TCAdmin.SDK.Web.UI.Panel

        ''' <summary>Set by the create pages (before Load): the form makes a new role.</summary>
        Public Property NewRoleMode As Boolean

        Private _owner As User
        Private _role As Role
        Private _found As Boolean

        ''' <summary>The list of the roles in view.</summary>
        Private ReadOnly Property ListUrl As String
            Get
                Return If(_owner Is Nothing, "~/Interface/Base/Roles.aspx", "~/Interface/Base/UserRoles.aspx?userid=" & _owner.Id)
            End Get
        End Property

        ''' <summary>Finds the owner and fills the tree (on every request, before the posted checks load).</summary>
        Protected Overrides Sub OnInit(e As EventArgs)
            MyBase.OnInit(e)
            If Not String.IsNullOrEmpty(Me.Request.QueryString("userid")) Then
                _owner = UserSelection.GetSelectedUser()
                If _owner Is Nothing Then Return
            End If
            _found = True
            For Each moduleRow As DataRow In TCAdmin.SDK.Web.PagePermissions.GetModules().Rows
                Dim moduleId As String = CStr(moduleRow("module_id"))
                Dim moduleNode As New Telerik.Web.UI.RadTreeNode(CStr(moduleRow("display_name")), moduleId)
                For Each page As DataRow In TCAdmin.SDK.Web.PagePermissions.GetPermissions(moduleId).Rows
                    Dim pageId As Integer = CInt(page("permission_id"))
                    If moduleId = Role.BaseModuleId AndAlso Array.IndexOf(Role.AccountPageIds, pageId) >= 0 Then Continue For
                    If _owner IsNot Nothing AndAlso Not Role.CanOpen(_owner, moduleId, pageId) Then Continue For
                    moduleNode.Nodes.Add(New Telerik.Web.UI.RadTreeNode(CStr(page("display_name")), Role.PermissionKey(moduleId, pageId)))
                Next
                If moduleNode.Nodes.Count > 0 Then Me.RadTreeViewPermissions.Nodes.Add(moduleNode)
            Next
        End Sub

        ''' <summary>Finds the role (the page sets NewRoleMode before this) and shows it.</summary>
        Protected Overrides Sub OnLoad(e As EventArgs)
            MyBase.OnLoad(e)
            If _found AndAlso Not Me.NewRoleMode Then
                Dim id As Integer
                If Integer.TryParse(Me.Request.QueryString("roleid"), id) Then _role = ObjectBase.GetById(Of Role)(id)
                _found = _role IsNot Nothing AndAlso _role.OwnerId = If(_owner Is Nothing, 0, _owner.Id)
            End If
            If Not _found Then
                Me.PanelContainer.Visible = False
                Return
            End If
            Me.TROwnerInfo.Visible = _owner IsNot Nothing
            Me.TRIsSubAdminRole.Visible = _owner Is Nothing
            Me.TabRoleMembers.Visible = Not Me.NewRoleMode
            Me.TabRoleMembers.Enabled = Not Me.NewRoleMode
            Me.PageViewRoleMembers.Visible = Not Me.NewRoleMode
            Me.TabToolBar1.ButtonDelete.Visible = Not Me.NewRoleMode
            If Me.IsPostBack Then Return

            If _owner IsNot Nothing Then
                Me.LabelRoleOwnerIdDisplay.Visible = False
                Me.HyperLinkOwnerIdDisplay.Visible = True
                Me.HyperLinkOwnerIdDisplay.Text = _owner.UserName
                Me.HyperLinkOwnerIdDisplay.NavigateUrl = "~/Interface/Base/UserHome.aspx?userid=" & _owner.Id
            End If
            Dim role As Role = If(_role, New Role())
            Me.TextBoxRoleName.Text = role.Name
            Me.CheckBoxRoleEnabled.Checked = role.Enabled
            Me.CheckBoxIsSubAdminRole.Checked = role.IsSubAdminRole
            Me.NumericTextBoxThemeLimit.Value = role.ThemeLimit
            Me.RecordInformation1.LoadRecordInformation(role)
            For Each moduleNode As Telerik.Web.UI.RadTreeNode In Me.RadTreeViewPermissions.Nodes
                For Each node As Telerik.Web.UI.RadTreeNode In moduleNode.Nodes
                    node.Checked = Array.IndexOf(role.Permissions, node.Value) >= 0
                Next
                moduleNode.Checked = moduleNode.Nodes.TrueForAll(Function(n) n.Checked)
            Next
        End Sub

        Protected Overrides Sub OnPreRender(e As EventArgs)
            MyBase.OnPreRender(e)
            ' A sub administrators' role has no reseller options.
            Me.TabResellerOptions.Visible = Not Me.CheckBoxIsSubAdminRole.Checked
            Me.PageViewResellerOptions.Visible = Not Me.CheckBoxIsSubAdminRole.Checked
            ' The members: the users who have the role (the list's grid draws after this).
            Dim members As Global.Web.Base.Grid = TryCast(Me.GridMembers.FindControl("GridUsers"), Global.Web.Base.Grid)
            If _role IsNot Nothing AndAlso members IsNot Nothing Then
                Dim roleId As Integer = _role.Id
                members.Filter = Function(o) DirectCast(o, User).RoleId = roleId
            End If
        End Sub

        Private Sub TabToolBar1_ButtonClick(sender As Object, e As Telerik.Web.UI.RadToolBarEventArgs) Handles TabToolBar1.ButtonClick
            If Not _found Then Return
            Select Case e.Item.Value
                Case "save"
                    Save()
                Case "delete"
                    If _role IsNot Nothing Then _role.Delete()
                    Me.Response.Redirect(Me.ListUrl, True)
                Case "cancel"
                    Me.Response.Redirect(Me.ListUrl, True)
            End Select
        End Sub

        Private Sub Save()
            Me.Page.Validate("Role")
            If Not Me.Page.IsValid Then Return
            Dim role As Role = If(_role, New Role With {.OwnerId = If(_owner Is Nothing, 0, _owner.Id)})
            role.Name = Me.TextBoxRoleName.Text.Trim()
            role.Enabled = Me.CheckBoxRoleEnabled.Checked
            role.IsSubAdminRole = Me.TRIsSubAdminRole.Visible AndAlso Me.CheckBoxIsSubAdminRole.Checked
            role.ThemeLimit = CInt(If(Me.NumericTextBoxThemeLimit.Value, 1))
            Me.RecordInformation1.SaveRecordInformation(role)
            role.Permissions = Me.RadTreeViewPermissions.GetAllNodes().Where(Function(n) n.Checked AndAlso n.Nodes.Count = 0).Select(Function(n) n.Value).ToArray()
            role.Save()
            If Me.NewRoleMode Then Me.Response.Redirect(Me.ListUrl, True)
            Me.TabToolBar1.ShowInformation("The role has been saved.")
        End Sub
    End Class
End Namespace
