Imports TCAdmin.GameHosting.SDK.Objects

Namespace Web.GameHosting
    ''' <summary>
    ''' Code-behind of ~/Interface/GameHosting/ServiceLink.aspx: shows, in the CustomLink frame, the
    ''' link of ?linkid= of the game of the service of ?serviceid=.
    ''' </summary>
    Public Class ServiceLink
        Inherits TCAdmin.SDK.Web.UI.Page

        Protected WithEvents CustomLink As System.Web.UI.HtmlControls.HtmlGenericControl

        Protected Overrides Sub OnLoad(e As EventArgs)
            MyBase.OnLoad(e)
            Dim service As Service = Service.GetSelectedService()
            Dim linkId As Integer
            Integer.TryParse(Me.Request.QueryString("linkid"), linkId)
            Dim link As GameLink = TCAdmin.SDK.Objects.ObjectBase.GetById(Of GameLink)(linkId)
            If service Is Nothing OrElse link Is Nothing OrElse link.GameId <> service.GameId Then
                Me.CustomLink.Visible = False
                Return
            End If
            Me.CustomLink.Attributes("src") = link.Url
        End Sub
    End Class
End Namespace
