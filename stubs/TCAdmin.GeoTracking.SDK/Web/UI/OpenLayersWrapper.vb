' Stand-in for the tracking SDK's map control (TCAdmin.GeoTracking.SDK.Web.UI.OpenLayersWrapper). The
' map library it wraps runs in the browser and its map tiles come from outside services: neither is
' here. The stand-in draws the map's box, and in the browser asks the map callback
' (~/Interface/GeoTracking/CallBacks/MapApi.aspx) for the tracked assets, as the map does, and lists
' them in the box with their positions, asking again every RefreshSeconds.
Imports System.Web.UI

Namespace TCAdmin.GeoTracking.SDK.Web.UI
    Public Class OpenLayersWrapper
        Inherits System.Web.UI.WebControls.WebControl

        Public Const MapApiPath As String = "~/Interface/GeoTracking/CallBacks/MapApi.aspx"

        Public Sub New()
            MyBase.New(HtmlTextWriterTag.Div)
        End Sub

        Public Property RefreshSeconds As Integer = 10

        Protected Overrides Sub AddAttributesToRender(writer As HtmlTextWriter)
            MyBase.AddAttributesToRender(writer)
            writer.AddAttribute("data-mapapi", Me.ResolveUrl(MapApiPath))
            writer.AddStyleAttribute(HtmlTextWriterStyle.Overflow, "auto")
        End Sub

        Protected Overrides Sub RenderContents(writer As HtmlTextWriter)
            writer.Write("<ul class=""Markers""></ul>")
            writer.Write("<script type=""text/javascript"">(function(){var box=document.getElementById('" & Me.ClientID & "');" &
                "function load(){var r=new XMLHttpRequest();r.open('GET',box.getAttribute('data-mapapi'));r.onload=function(){if(r.status!=200)return;" &
                "var list=box.getElementsByTagName('ul')[0];list.innerHTML='';JSON.parse(r.responseText).forEach(function(a){var li=document.createElement('li');" &
                "li.textContent=a.name+' ('+a.lat+', '+a.lon+') '+a.updated;list.appendChild(li);});};r.send();}" &
                "load();setInterval(load," & (Me.RefreshSeconds * 1000).ToString() & ");})();</script>")
        End Sub
    End Class
End Namespace
