Imports System.Web
Imports TCAdmin.SDK.Security

Namespace Web.Base
    ''' <summary>
    ''' Code-behind of the login control (~/Interface/Base/UserControls/Login.ascx): signs a user in
    ''' by user name and password (and the captcha when the settings turn one on), optionally with a
    ''' remember-me cookie, then goes on to the ReturnUrl or home; the security settings' allowed IPs
    ''' and maintenance mode (whose message it shows) may refuse the sign-in. It keeps the chosen
    ''' language and theme in their cookies, and hands a visitor who has a remember-me cookie on to
    ''' the cookie login page.
    ''' </summary>
    Public Class Login1
        Inherits TCAdmin.SDK.Web.UI.UserControl

        Private Const ThemeCookieName As String = TCAdmin.SDK.Web.Theme.CookieName

        Protected WithEvents PanelLogin As TCAdmin.SDK.Web.UI.Panel
        Protected WithEvents LabelLoginTitle As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents LabelUserId As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxUserId As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents LabelPassword As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxPassword As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents LabelLanguage As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents DropDownListLanguages As TCAdmin.SDK.Web.UI.DropDownList
        Protected WithEvents TRAboveThemes As System.Web.UI.HtmlControls.HtmlTableRow
        Protected WithEvents TRThemes As System.Web.UI.HtmlControls.HtmlTableRow
        Protected WithEvents LabelTheme As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents DropDownListTheme As TCAdmin.SDK.Web.UI.DropDownList
        Protected WithEvents CheckBoxRememberMe As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents PlaceHolderBuiltInCaptcha As TCAdmin.SDK.Web.UI.PlaceHolder
        Protected WithEvents PlaceHolderBuiltInCaptchaImage As TCAdmin.SDK.Web.UI.PlaceHolder
        Protected WithEvents LabelBuiltInCaptchaCode As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxBuiltInCaptchaCode As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents PlaceHolderReCaptcha As TCAdmin.SDK.Web.UI.PlaceHolder
        Protected WithEvents recaptcha As System.Web.UI.HtmlControls.HtmlGenericControl
        Protected WithEvents ButtonLogin As TCAdmin.SDK.Web.UI.Button
        Protected WithEvents Message1 As TCAdmin.SDK.Web.UI.Message
        Protected WithEvents LabelJavascriptRequired As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents HyperLinkPasswordRecovery As TCAdmin.SDK.Web.UI.HyperLink

        Protected Overrides Sub OnLoad(e As EventArgs)
            MyBase.OnLoad(e)
            Captcha.Setup(Me.PlaceHolderBuiltInCaptcha, Me.PlaceHolderReCaptcha, Me.recaptcha)
            If Me.IsPostBack Then Return
            Dim settings As TCAdmin.SDK.Objects.SystemSettings = TCAdmin.SDK.Objects.SystemSettings.GetSettings()
            If settings("MaintenanceModeWeb") = "True" Then Me.Message1.ShowInformation(settings.MaintenanceMessage)
            If TCAdmin.SDK.Web.Session.GetCurrentUser() Is Nothing AndAlso Me.Request.Cookies(TCAdmin.SDK.Web.Session.RememberMeCookieName) IsNot Nothing Then
                Me.Response.Redirect("~/Interface/Base/CookieLogin.aspx" & Me.Request.Url.Query, True)
            End If

            Me.DropDownListLanguages.DataSource = TCAdmin.SDK.Objects.Language.GetLanguages()
            Me.DropDownListLanguages.DataBind()
            Dim languageCookie As HttpCookie = Me.Request.Cookies(TCAdmin.SDK.Web.UI.Page.LanguageCookieName)
            If languageCookie IsNot Nothing AndAlso Me.DropDownListLanguages.Items.FindByValue(languageCookie.Value) IsNot Nothing Then
                Me.DropDownListLanguages.SelectedValue = languageCookie.Value
            End If

            ' The system themes are the folders of ~/App_Themes.
            Dim themesFolder As String = Me.Server.MapPath("~/App_Themes")
            If IO.Directory.Exists(themesFolder) Then
                For Each folder As String In IO.Directory.GetDirectories(themesFolder)
                    Me.DropDownListTheme.Items.Add(IO.Path.GetFileName(folder))
                Next
            End If
            If Me.DropDownListTheme.Items.Count = 0 Then Me.DropDownListTheme.Items.Add("Default")
            ' Then the custom themes made on the themes pages (value: their full id).
            For Each custom As TCAdmin.Web.Theme In TCAdmin.Web.Theme.GetThemes()
                Me.DropDownListTheme.Items.Add(New System.Web.UI.WebControls.ListItem(custom.Name, custom.FullId))
            Next
            Dim theme As String = Me.Request.QueryString("theme")
            If Me.DropDownListTheme.Items.FindByValue(theme) IsNot Nothing Then
                Me.Response.Cookies.Add(New HttpCookie(ThemeCookieName, theme) With {.Expires = Date.Now.AddYears(1)})
            Else
                theme = TCAdmin.SDK.Web.Theme.GetSelectedCustomThemeFullId()
                If theme.Length = 0 Then theme = TCAdmin.SDK.Web.Theme.GetSelectedSystemThemeInfo().Name
            End If
            If Me.DropDownListTheme.Items.FindByValue(theme) IsNot Nothing Then Me.DropDownListTheme.SelectedValue = theme
        End Sub

        Protected Overrides Sub OnPreRender(e As EventArgs)
            MyBase.OnPreRender(e)
            If Me.PlaceHolderBuiltInCaptcha.Visible Then Captcha.Draw(Me.PlaceHolderBuiltInCaptchaImage)
        End Sub

        Private Sub DropDownListLanguages_SelectedIndexChanged(sender As Object, e As EventArgs) Handles DropDownListLanguages.SelectedIndexChanged
            Me.Response.Cookies.Add(New HttpCookie(TCAdmin.SDK.Web.UI.Page.LanguageCookieName, Me.DropDownListLanguages.SelectedValue) With {.Expires = Date.Now.AddYears(1)})
        End Sub

        Private Sub ButtonLogin_Click(sender As Object, e As EventArgs) Handles ButtonLogin.Click
            If Not Captcha.IsValid(Me.TextBoxBuiltInCaptchaCode.Text) Then
                Me.Message1.ShowError("The code is not valid.")
                Return
            End If
            Dim account As TCAdmin.SDK.Objects.User = TCAdmin.SDK.Objects.User.GetUserByUserName(Me.TextBoxUserId.Text.Trim())
            If account Is Nothing OrElse Not account.CheckPassword(Me.TextBoxPassword.Text) Then
                Me.Message1.ShowError("The username or password is not valid.")
                Return
            End If
            ' Suspended users can't log in (the user form says so).
            If account.Status = TCAdmin.SDK.Resources.Objects.UserStatus.Suspended Then
                Me.Message1.ShowError("Your account is suspended.")
                Return
            End If
            ' The security settings' allowed IPs and maintenance mode.
            Dim refusal As String = TCAdmin.SDK.Web.Session.GetLoginRefusal(account)
            If refusal IsNot Nothing Then
                Me.Message1.ShowError(refusal)
                Return
            End If
            TCAdmin.SDK.Web.Session.Login(account, Me.CheckBoxRememberMe.Checked)
            Me.Response.Redirect(TCAdmin.SDK.Web.Session.GetReturnUrl(), True)
        End Sub
    End Class
End Namespace
