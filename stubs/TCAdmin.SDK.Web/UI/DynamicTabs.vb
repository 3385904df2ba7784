' Stand-in for the SDK's dynamic tabs: the tabs that modules add to a control whose DynamicTabsType
' names them. The SDK's module registry can't be had; the web root's App_Data/DynamicTabs.txt lists
' them, one a line: the type, the tab's text and the user control it shows, split by |. The control
' keeps the tabs' user controls (DynamicTabControls), so that a form can show and keep their settings
' with its record.
Imports System.Web

Namespace TCAdmin.SDK.Web.UI
    Friend NotInheritable Class DynamicTabs
        Public Const FilePath As String = "~/App_Data/DynamicTabs.txt"

        ''' <summary>Adds the control's module tabs to its tab strip (DynamicTabsTabStrip), each showing its user control in a page view of the strip's multi-page.</summary>
        Public Shared Sub Add(control As UserControl)
            Dim strip As Telerik.Web.UI.RadTabStrip = TryCast(control.FindControl(control.DynamicTabsTabStrip), Telerik.Web.UI.RadTabStrip)
            If strip Is Nothing Then Return
            Dim multiPage As System.Web.UI.Control = strip.NamingContainer.FindControl(strip.MultiPageID)
            For Each line As String In IO.File.ReadAllLines(HttpContext.Current.Server.MapPath(FilePath))
                Dim parts As String() = line.Split("|"c)
                If line.StartsWith("#") OrElse parts.Length <> 3 OrElse parts(0) <> control.DynamicTabsType Then Continue For
                Dim view As New Telerik.Web.UI.RadPageView With {.ID = "PageViewDynamicTab" & strip.Tabs.Count, .SkinID = "RadPageView"}
                view.ApplyStyleSheetSkin(control.Page)
                Dim tab As System.Web.UI.Control = control.LoadControl(parts(2))
                tab.ID = "DynamicTab" & strip.Tabs.Count
                view.Controls.Add(tab)
                control.DynamicTabControls.Add(tab)
                multiPage.Controls.Add(view)
                strip.Tabs.Add(New Telerik.Web.UI.RadTab With {.Text = parts(1), .PageViewID = view.ID})
            Next
        End Sub
    End Class
End Namespace
