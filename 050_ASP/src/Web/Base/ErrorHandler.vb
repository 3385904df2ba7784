Imports System.Web.UI.HtmlControls

Namespace Web.Base
    ''' <summary>
    ''' Code-behind of the error page (~/Interface/Base/ErrorHandler.aspx), where an error no code
    ''' caught lands (Web.config's customErrors): it says that an error occurred and, for a request
    ''' from this machine, shows the exception, the web exception that carried it and the
    ''' environment. Anyone may see it, signed in or not.
    ''' </summary>
    Public Class ErrorHandler
        Inherits TCAdmin.SDK.Web.UI.Page

        Protected WithEvents LabelErrorMessage As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents LabelExceptionStack As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents ExceptionDetails As HtmlGenericControl
        Protected WithEvents PlaceHolderException As TCAdmin.SDK.Web.UI.PlaceHolder
        Protected WithEvents LabelWebExceptionStack As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents WebExceptionDetails As HtmlGenericControl
        Protected WithEvents PlaceHolderWebException As TCAdmin.SDK.Web.UI.PlaceHolder
        Protected WithEvents Label2 As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents VersionDetails As HtmlGenericControl
        Protected WithEvents PlaceHolderVersionInformation As TCAdmin.SDK.Web.UI.PlaceHolder

        Protected Overrides ReadOnly Property RequiresLogin As Boolean
            Get
                Return False
            End Get
        End Property

        Protected Overrides Sub OnLoad(e As EventArgs)
            MyBase.OnLoad(e)
            Dim [error] As Exception = Me.Server.GetLastError()
            If [error] Is Nothing Then
                Me.LabelErrorMessage.Text = "No error has occurred."
                Return
            End If
            Me.LabelErrorMessage.Text = "An error occurred while processing your request."
            If Not Me.Request.IsLocal Then Return
            ' The exception that was thrown, and the web exception that carried it out of the page.
            Dim thrown As Exception = [error].GetBaseException()
            Me.LabelErrorMessage.Text &= " " & thrown.Message
            Me.ExceptionDetails.InnerText = thrown.ToString()
            Me.PlaceHolderException.Visible = True
            Dim web As System.Web.HttpException = TryCast([error], System.Web.HttpException)
            If web IsNot Nothing AndAlso web IsNot thrown Then
                Me.WebExceptionDetails.InnerText = String.Format("HTTP {0}: {1}{2}{3}", web.GetHttpCode(), web.Message, Environment.NewLine, web.StackTrace)
                Me.PlaceHolderWebException.Visible = True
            End If
            Me.VersionDetails.InnerText = String.Join(Environment.NewLine,
                "URL: " & Me.Request.RawUrl,
                "Date: " & Date.UtcNow.ToString("u"),
                "Operating system: " & Environment.OSVersion.ToString(),
                "Runtime: " & If(TCAdmin.SDK.Utility.IsMonoEnvironment(), "Mono " & TCAdmin.SDK.Utility.GetMonoVersion().ToString(), ".NET " & Environment.Version.ToString()))
            Me.PlaceHolderVersionInformation.Visible = True
        End Sub
    End Class
End Namespace
