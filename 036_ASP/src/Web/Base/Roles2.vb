Imports TCAdmin.SDK.Objects

Namespace Web.Base
    ''' <summary>
    ''' Code-behind of the role picker (~/Interface/Base/UserControls/ObjectSelection/Roles.ascx): a
    ''' drop-down list of the roles the signed-in user has to give: the system's for an administrator
    ''' or sub administrator, else the user's own roles. Bound on first load unless AutoDataBind is
    ''' turned off (the parent then binds it).
    ''' </summary>
    Public Class Roles2
        Inherits TCAdmin.SDK.Web.UI.UserControl

        Protected WithEvents AdvancedDropDownList1 As Global.Web.Base.AdvancedDropDownList

        Public Property AutoDataBind As Boolean = True
        ''' <summary>The separator of several roles typed in the list's text (the stand-in list picks one role).</summary>
        Public Property AutoCompleteSeparator As String

        Public Property ToolTip As String
            Get
                Return Me.AdvancedDropDownList1.ToolTip
            End Get
            Set(value As String)
                Me.AdvancedDropDownList1.ToolTip = value
            End Set
        End Property

        Protected Overrides Sub OnLoad(e As EventArgs)
            MyBase.OnLoad(e)
            Dim user As User = TCAdmin.SDK.Web.Session.GetCurrentUser()
            Me.AdvancedDropDownList1.DataSource = UserSelection.GetRolesOf(user)
            Me.AdvancedDropDownList1.AutoDataBind = Me.AutoDataBind
        End Sub
    End Class
End Namespace
