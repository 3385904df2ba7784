Namespace Web.Base
    ''' <summary>
    ''' Code-behind of the themes list (~/Interface/Base/UserControls/Themes.ascx): the custom themes
    ''' in the grid (a row leads to the theme of its owner and theme id), and the import of a theme's
    ''' stylesheet: the file becomes a new custom theme of the Default system theme named after it.
    ''' </summary>
    Public Class Themes1
        Inherits TCAdmin.SDK.Web.UI.UserControl

        Protected WithEvents Grid1 As Global.Web.Base.Grid
        Protected WithEvents PanelImport As TCAdmin.SDK.Web.UI.Panel
        Protected WithEvents LabelFile As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents FileUploadTheme As System.Web.UI.WebControls.FileUpload
        Protected WithEvents LinkButtonImport As TCAdmin.SDK.Web.UI.LinkButton
        Protected WithEvents HyperLinkCancel As TCAdmin.SDK.Web.UI.HyperLink

        Protected Overrides Sub OnLoad(e As EventArgs)
            MyBase.OnLoad(e)
            Me.Grid1.DataKeyNames = New String() {"OwnerId", "ThemeId"}
        End Sub

        Private Sub LinkButtonImport_Click(sender As Object, e As EventArgs) Handles LinkButtonImport.Click
            Dim toolBar As TabToolBar = DirectCast(Me.Grid1.FindControl("TabToolBar1"), TabToolBar)
            If Not Me.FileUploadTheme.HasFile Then
                toolBar.ShowError("Select the theme file to import.")
                Return
            End If
            Dim theme As New TCAdmin.Web.Theme With {.Name = IO.Path.GetFileNameWithoutExtension(Me.FileUploadTheme.FileName), .SystemTheme = "Default"}
            Using reader As New IO.StreamReader(Me.FileUploadTheme.FileContent)
                theme.CustomCss = reader.ReadToEnd()
            End Using
            theme.Save()
            toolBar.ShowInformation("The theme " & theme.Name & " has been imported.")
        End Sub
    End Class
End Namespace
