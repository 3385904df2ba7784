Imports System.Web.UI
Imports TCAdmin.GameHosting.SDK.Objects

Namespace Web.GameHosting
    ''' <summary>
    ''' Code-behind of ~/Interface/GameHosting/GameLicenseAgreement.aspx: shows the licence agreement
    ''' of the external download of the game of ?gameid= (its form's External Download License).
    ''' </summary>
    Public Class GameLicenseAgreement
        Inherits TCAdmin.SDK.Web.UI.Page

        ''' <summary>The page has no head for the theme's style sheets: it is drawn without them.</summary>
        Protected Overrides Sub OnPreInit(e As EventArgs)
            MyBase.OnPreInit(e)
            Me.Theme = Nothing
        End Sub

        Protected Overrides Sub Render(writer As HtmlTextWriter)
            Dim game As Game = Game.GetSelectedGame()
            writer.RenderBeginTag(HtmlTextWriterTag.Pre)
            writer.WriteEncodedText(If(game Is Nothing, String.Empty, game.ExternalDownloadLicense))
            writer.RenderEndTag()
        End Sub
    End Class
End Namespace
