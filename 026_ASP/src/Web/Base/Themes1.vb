Namespace Web.Base
    ''' <summary>
    ''' Code-behind of the themes list (~/Interface/Base/UserControls/Themes.ascx): the custom themes
    ''' in the grid (all for an administrator, else the user's own; a row leads to the theme of its
    ''' owner and theme id), and the import of a theme's stylesheet: the file becomes a new custom
    ''' theme of the Default system theme named after it.
    ''' </summary>
    Public Class Themes1
        Inherits TCAdmin.SDK.Web.UI.UserControl

        Protected WithEvents Grid1 As Global.Web.Base.Grid
        Protected WithEvents PanelImport As TCAdmin.SDK.Web.UI.Panel
        Protected WithEvents LabelFile As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents FileUploadTheme As System.Web.UI.WebControls.FileUpload
        Protected WithEvents LinkButtonImport As TCAdmin.SDK.Web.UI.LinkButton
        Protected WithEvents HyperLinkCancel As TCAdmin.SDK.Web.UI.HyperLink

        ''' <summary>The owner of the themes the signed-in user makes: 0 (the system) for an administrator, else the user.</summary>
        Public Shared Function GetOwnerId() As Integer
            Dim user As TCAdmin.SDK.Objects.User = TCAdmin.SDK.Web.Session.GetCurrentUser()
            Return If(user Is Nothing OrElse UserSelection.IsAdministrator(user), 0, user.Id)
        End Function

        Public Const LimitMessage As String = "You have reached the number of themes your role allows."

        ''' <summary>Whether the owner (not the system) has made as many themes as the theme limit of its role.</summary>
        Public Shared Function HasReachedLimit(ownerId As Integer) As Boolean
            If ownerId = 0 Then Return False
            Dim role As TCAdmin.SDK.Objects.Role = TCAdmin.SDK.Objects.ObjectBase.GetById(Of TCAdmin.SDK.Objects.Role)(TCAdmin.SDK.Objects.ObjectBase.GetById(Of TCAdmin.SDK.Objects.User)(ownerId).RoleId)
            Return TCAdmin.SDK.Objects.ObjectBase.GetList(Of TCAdmin.Web.Theme)().FindAll(Function(t) t.OwnerId = ownerId).Count >= If(role Is Nothing, 0, role.ThemeLimit)
        End Function

        Protected Overrides Sub OnLoad(e As EventArgs)
            MyBase.OnLoad(e)
            Me.Grid1.DataKeyNames = New String() {"OwnerId", "ThemeId"}
            Dim ownerId As Integer = GetOwnerId()
            If ownerId <> 0 Then Me.Grid1.Filter = Function(o) DirectCast(o, TCAdmin.Web.Theme).OwnerId = ownerId
        End Sub

        Private Sub LinkButtonImport_Click(sender As Object, e As EventArgs) Handles LinkButtonImport.Click
            Dim toolBar As TabToolBar = DirectCast(Me.Grid1.FindControl("TabToolBar1"), TabToolBar)
            If Not Me.FileUploadTheme.HasFile Then
                toolBar.ShowError("Select the theme file to import.")
                Return
            End If
            If HasReachedLimit(GetOwnerId()) Then
                toolBar.ShowError(LimitMessage)
                Return
            End If
            Dim theme As New TCAdmin.Web.Theme With {.OwnerId = GetOwnerId(), .Name = IO.Path.GetFileNameWithoutExtension(Me.FileUploadTheme.FileName), .SystemTheme = "Default"}
            Using reader As New IO.StreamReader(Me.FileUploadTheme.FileContent)
                theme.CustomCss = reader.ReadToEnd()
            End Using
            theme.Save()
            toolBar.ShowInformation("The theme " & theme.Name & " has been imported.")
        End Sub
    End Class
End Namespace
