Namespace Web.Base
    ''' <summary>
    ''' Code-behind of ~/Interface/Base/UserControls/PermissionInfo.ascx: one required permission of
    ''' the permissions builder: a module, one of its permissions, the permission flags and the custom
    ''' flags. Its Delete Permission button's command (DeletePermission) goes up to the repeater that
    ''' holds it. An id the lists lack (from a parsed source) is added to them as it is.
    ''' </summary>
    Public Class PermissionInfo
        Inherits TCAdmin.SDK.Web.UI.UserControl

        Protected WithEvents DropDownListModule As TCAdmin.SDK.Web.UI.DropDownList
        Protected WithEvents PlaceHolderFlags As TCAdmin.SDK.Web.UI.PlaceHolder
        Protected WithEvents ButtonDeletePermission As TCAdmin.SDK.Web.UI.Button
        Protected WithEvents DropDownListPermission As TCAdmin.SDK.Web.UI.DropDownList
        Protected WithEvents PlaceHolderCustomFlags As TCAdmin.SDK.Web.UI.PlaceHolder

        Public Property ModuleId As String
            Get
                EnsureLists()
                Return Me.DropDownListModule.SelectedValue
            End Get
            Set(value As String)
                EnsureLists()
                SelectValue(Me.DropDownListModule, value)
                BindPermissions()
            End Set
        End Property

        Public Property PermissionId As Integer
            Get
                EnsureLists()
                Return CInt(Me.DropDownListPermission.SelectedValue)
            End Get
            Set(value As Integer)
                EnsureLists()
                SelectValue(Me.DropDownListPermission, value.ToString())
            End Set
        End Property

        Public Property Flags As Long
            Get
                Return Me.PlaceHolderFlags.Flags
            End Get
            Set(value As Long)
                Me.PlaceHolderFlags.Flags = value
            End Set
        End Property

        Public Property CustomFlags As Long
            Get
                Return Me.PlaceHolderCustomFlags.Flags
            End Get
            Set(value As Long)
                Me.PlaceHolderCustomFlags.Flags = value
            End Set
        End Property

        Protected Overrides Sub OnLoad(e As EventArgs)
            MyBase.OnLoad(e)
            EnsureLists()
        End Sub

        Private Sub DropDownListModule_SelectedIndexChanged(sender As Object, e As EventArgs) Handles DropDownListModule.SelectedIndexChanged
            BindPermissions()
        End Sub

        Private Sub EnsureLists()
            If Me.DropDownListModule.Items.Count > 0 Then Return
            Me.DropDownListModule.DataSource = TCAdmin.SDK.Web.PagePermissions.GetModules()
            Me.DropDownListModule.DataBind()
            BindPermissions()
        End Sub

        Private Sub BindPermissions()
            Me.DropDownListPermission.Items.Clear()
            If Me.DropDownListModule.Items.Count = 0 Then Return
            Me.DropDownListPermission.DataSource = TCAdmin.SDK.Web.PagePermissions.GetPermissions(Me.DropDownListModule.SelectedValue)
            Me.DropDownListPermission.DataBind()
            ' -1: no permission of its own, only the flags.
            Me.DropDownListPermission.Items.Insert(0, New System.Web.UI.WebControls.ListItem("(none)", "-1"))
        End Sub

        Private Shared Sub SelectValue(list As System.Web.UI.WebControls.DropDownList, value As String)
            If list.Items.FindByValue(value) Is Nothing Then list.Items.Add(value)
            list.ClearSelection()
            list.Items.FindByValue(value).Selected = True
        End Sub
    End Class
End Namespace
