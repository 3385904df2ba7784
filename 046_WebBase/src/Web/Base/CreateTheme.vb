''' <summary>
''' Code-behind of ~/Interface/Base/CreateTheme.aspx: the ThemeDetails1 form makes a new custom theme.
''' </summary>
Public Class CreateTheme
    Inherits TCAdmin.SDK.Web.UI.Page

    Protected WithEvents ThemeDetails1 As Global.Web.Base.ThemeDetails

    Protected Overrides Sub OnInit(e As EventArgs)
        MyBase.OnInit(e)
        Me.ThemeDetails1.NewThemeMode = True
    End Sub
End Class
