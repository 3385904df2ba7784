' Stand-in for the UI library's tab (Telerik.Web.UI.RadTab) and tab collection (RadTabCollection):
' a tab's text and the page view it shows; the tab strip draws it.
Namespace Telerik.Web.UI
    Public Class RadTab
        Inherits ControlItem

        ''' <summary>Whether choosing the tab posts back; the stand-in strip switches in the browser.</summary>
        Public Property PostBack As Boolean

        Public Property Text As String
        Public Property PageViewID As String
        Public Property Selected As Boolean
        Public Property Value As String
    End Class

    Public Class RadTabCollection
        Inherits List(Of RadTab)
    End Class
End Namespace
