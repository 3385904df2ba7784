Imports TCAdmin.SDK.Objects

Namespace Web.Base
    ''' <summary>
    ''' Code-behind of the grid column control UserSubUserCount
    ''' (~/Interface/Base/UserControls/Grid/GridColumns/UserSubUserCount.ascx): in a users grid, the
    ''' number of sub users of the row's user.
    ''' </summary>
    Public Class UserSubUserCount
        Inherits TCAdmin.SDK.Web.UI.UserControl

        Protected WithEvents LabelSubUserCount As TCAdmin.SDK.Web.UI.Label

        Protected Overrides Sub OnDataBinding(e As EventArgs)
            MyBase.OnDataBinding(e)
            Dim userId As Integer = CInt(Me.Eval("UserId"))
            LabelSubUserCount.Text = ObjectBase.GetList(Of User)().FindAll(Function(u) u.IsSubUser AndAlso u.OwnerId = userId).Count.ToString()
        End Sub
    End Class
End Namespace
