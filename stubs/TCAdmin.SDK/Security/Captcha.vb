' Stand-in for the SDK's captcha support (TCAdmin.SDK.Security.Captcha): shows the challenge the
' system settings choose (none, the built-in code image or reCAPTCHA) and checks the answer. A
' built-in code is drawn as a PNG image (System.Drawing), kept server-side in the cache under a
' random key that the form posts back in a hidden field, and can be checked once.
Imports System.Drawing
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports TCAdmin.SDK.Objects

Namespace TCAdmin.SDK.Security
    Public Class Captcha
        Private Const KeyField As String = "__CaptchaKey"
        Private Const CachePrefix As String = "Captcha:"
        Private Const CodeCharacters As String = "ABCDEFGHJKLMNPQRSTUVWXYZ23456789"

        ''' <summary>Shows the built-in or the reCAPTCHA placeholder as the settings say.</summary>
        Public Shared Sub Setup(builtIn As Control, reCaptcha As Control, reCaptchaWidget As HtmlGenericControl)
            Dim settings As SystemSettings = SystemSettings.GetSettings()
            builtIn.Visible = settings.CaptchaType = CaptchaType.BuiltIn
            reCaptcha.Visible = settings.CaptchaType = CaptchaType.ReCaptcha
            reCaptchaWidget.Attributes("data-sitekey") = If(settings.ReCaptchaSiteKey, String.Empty)
        End Sub

        ''' <summary>Puts a new code image (and its key) into the container.</summary>
        Public Shared Sub Draw(container As Control)
            Dim code As String = Utility.RandomCode(5, CodeCharacters)
            Dim key As String = Guid.NewGuid().ToString("N")
            HttpRuntime.Cache.Insert(CachePrefix & key, code, Nothing, Date.UtcNow.AddMinutes(20), Caching.Cache.NoSlidingExpiration)
            container.Controls.Clear()
            container.Controls.Add(New LiteralControl(String.Format("<img src=""data:image/png;base64,{0}"" alt="""" /><input type=""hidden"" name=""{1}"" value=""{2}"" />", DrawImage(code), KeyField, key)))
        End Sub

        ''' <summary>True when no captcha is on, or the posted answer passes the one that is.</summary>
        Public Shared Function IsValid(typedCode As String) As Boolean
            Dim settings As SystemSettings = SystemSettings.GetSettings()
            Dim request As HttpRequest = HttpContext.Current.Request
            Select Case settings.CaptchaType
                Case CaptchaType.BuiltIn
                    Dim key As String = request.Form(KeyField)
                    Dim code As String = If(String.IsNullOrEmpty(key), Nothing, TryCast(HttpRuntime.Cache.Remove(CachePrefix & key), String))
                    Return code IsNot Nothing AndAlso String.Equals(code, Trim(typedCode), StringComparison.OrdinalIgnoreCase)
                Case CaptchaType.ReCaptcha
                    Return VerifyReCaptcha(settings.ReCaptchaSecretKey, request.Form("g-recaptcha-response"), request.UserHostAddress)
            End Select
            Return True
        End Function

        Private Shared Function VerifyReCaptcha(secret As String, response As String, remoteIp As String) As Boolean
            If String.IsNullOrEmpty(response) Then Return False
            Try
                Using client As New Net.WebClient()
                    Dim values As New Specialized.NameValueCollection From {{"secret", secret}, {"response", response}, {"remoteip", remoteIp}}
                    Dim answer As String = System.Text.Encoding.UTF8.GetString(client.UploadValues("https://www.google.com/recaptcha/api/siteverify", values))
                    Return answer.Replace(" ", String.Empty).Contains("""success"":true")
                End Using
            Catch ex As Net.WebException
                Return False
            End Try
        End Function

        Private Shared Function DrawImage(code As String) As String
            Dim random As New Random()
            Using bitmap As New Bitmap(140, 44), graphics As Graphics = Graphics.FromImage(bitmap), font As New Font(FontFamily.GenericSansSerif, 24, FontStyle.Bold, GraphicsUnit.Pixel)
                graphics.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias
                graphics.Clear(Color.White)
                For i As Integer = 1 To 10
                    graphics.DrawLine(Pens.Silver, random.Next(140), random.Next(44), random.Next(140), random.Next(44))
                Next
                For i As Integer = 0 To code.Length - 1
                    graphics.ResetTransform()
                    graphics.TranslateTransform(12 + i * 25, 8)
                    graphics.RotateTransform(random.Next(-20, 21))
                    graphics.DrawString(code(i), font, Brushes.DarkSlateGray, 0, 0)
                Next
                Using stream As New IO.MemoryStream()
                    bitmap.Save(stream, Imaging.ImageFormat.Png)
                    Return Convert.ToBase64String(stream.ToArray())
                End Using
            End Using
        End Function
    End Class
End Namespace
