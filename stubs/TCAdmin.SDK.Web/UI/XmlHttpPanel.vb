' Stand-in for the SDK's panel filled by browser-side requests (TCAdmin.SDK.Web.UI.XmlHttpPanel):
' the UI library's panel; its content comes with the whole page.
Namespace TCAdmin.SDK.Web.UI
    Public Class XmlHttpPanel
        Inherits Telerik.Web.UI.RadXmlHttpPanel
    End Class
End Namespace
