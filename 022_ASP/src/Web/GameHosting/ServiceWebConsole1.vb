Imports TCAdmin.GameHosting.SDK.Objects

Namespace Web.GameHosting
    ''' <summary>
    ''' Code-behind of a service's web console (~/Interface/GameHosting/UserControls/ServiceWebConsole.ascx):
    ''' a splitter with the console's output above and its input below, for the service of ?serviceid=.
    ''' </summary>
    Public Class ServiceWebConsole1
        Inherits TCAdmin.SDK.Web.UI.UserControl

        Protected WithEvents IFrameOutput As System.Web.UI.HtmlControls.HtmlGenericControl
        Protected WithEvents RadPaneTop As Telerik.Web.UI.RadPane
        Protected WithEvents IFrameInput As System.Web.UI.HtmlControls.HtmlGenericControl
        Protected WithEvents RadPaneBottom As Telerik.Web.UI.RadPane
        Protected WithEvents RadSplitter1 As Telerik.Web.UI.RadSplitter

        ''' <summary>The input frame takes the service's commands; the output frame shows the service's console output (StreamConsole).</summary>
        Protected Overrides Sub OnLoad(e As EventArgs)
            MyBase.OnLoad(e)
            Dim service As Service = Service.GetSelectedService()
            Me.RadSplitter1.Visible = service IsNot Nothing
            If service Is Nothing Then Return
            Me.IFrameInput.Attributes("src") = Me.ResolveUrl("~/Interface/GameHosting/ServiceWebConsoleInput.aspx?serviceid=" & service.Id)
            Me.IFrameOutput.Attributes("src") = Me.ResolveUrl("~/Public/FileSystem/StreamConsole.aspx?serviceid=" & service.Id)
        End Sub
    End Class
End Namespace
