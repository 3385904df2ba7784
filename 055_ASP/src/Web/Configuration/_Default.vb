Namespace Web.Configuration
    ''' <summary>
    ''' Code-behind of the configuration page (~/Interface/Configuration/Default.aspx): hosts the
    ''' configuration wizard (Configuration1). The compiled page turns RequiresAuthentication off, so
    ''' it opens without signing in.
    ''' </summary>
    Public Class _Default
        Inherits TCAdmin.SDK.Web.UI.Page

        Protected WithEvents Head1 As System.Web.UI.HtmlControls.HtmlHead
        Protected WithEvents aspnetForm As System.Web.UI.HtmlControls.HtmlForm
        Protected WithEvents Configuration1 As Configuration

        ''' <summary>Whether a visitor must sign in first.</summary>
        Public Property RequiresAuthentication As Boolean = True

        Protected Overrides ReadOnly Property RequiresLogin As Boolean
            Get
                Return Me.RequiresAuthentication
            End Get
        End Property
    End Class
End Namespace
