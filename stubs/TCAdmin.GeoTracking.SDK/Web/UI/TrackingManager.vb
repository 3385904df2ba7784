' Stand-in for the tracking SDK's tracking manager control (TCAdmin.GeoTracking.SDK.Web.UI.TrackingManager):
' its browser-side component (the markers it shows and the asset it follows on the map) is not in the
' files. The stand-in draws an empty element that names its callback
' (~/Interface/GeoTracking/CallBacks/TrackingManager.aspx), which answers the assets whose position
' changed since a time.
Imports System.Web.UI

Namespace TCAdmin.GeoTracking.SDK.Web.UI
    Public Class TrackingManager
        Inherits System.Web.UI.WebControls.WebControl

        Public Const CallbackPath As String = "~/Interface/GeoTracking/CallBacks/TrackingManager.aspx"

        Public Sub New()
            MyBase.New(HtmlTextWriterTag.Div)
        End Sub

        Protected Overrides Sub AddAttributesToRender(writer As HtmlTextWriter)
            MyBase.AddAttributesToRender(writer)
            writer.AddAttribute("data-callback", Me.ResolveUrl(CallbackPath))
        End Sub
    End Class
End Namespace
