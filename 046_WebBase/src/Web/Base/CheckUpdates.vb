''' <summary>
''' Code-behind of the check for updates page (~/Interface/Base/CheckUpdates.aspx): shows the web
''' version (the version of this assembly and when it was built) and the user the site runs as, and
''' asks the update server for newer versions; when it can't be reached the tool bar says so and the
''' list of updates stays hidden. The monitor is not part of this program, so it has no version here.
''' </summary>
Public Class CheckUpdates
    Inherits TCAdmin.SDK.Web.UI.Page

    Protected WithEvents RadAjaxManager1 As Telerik.Web.UI.RadAjaxManagerProxy
    Protected WithEvents PanelContainer As TCAdmin.SDK.Web.UI.Panel
    Protected WithEvents RadTabStripCheckUpdates As Telerik.Web.UI.RadTabStrip
    Protected WithEvents TabVersionInfo As Telerik.Web.UI.RadTab
    Protected WithEvents TabToolBar1 As Global.Web.Base.TabToolBar
    Protected WithEvents PanelCurrentVersions As TCAdmin.SDK.Web.UI.Panel
    Protected WithEvents LabelMonitorVersion As TCAdmin.SDK.Web.UI.Label
    Protected WithEvents LabelMonitorVersionDisplay As TCAdmin.SDK.Web.UI.Label
    Protected WithEvents LabelWebVersion As TCAdmin.SDK.Web.UI.Label
    Protected WithEvents LabelWebVersionDisplay As TCAdmin.SDK.Web.UI.Label
    Protected WithEvents LabelWebUser As TCAdmin.SDK.Web.UI.Label
    Protected WithEvents LabelWebUserDisplay As TCAdmin.SDK.Web.UI.Label
    Protected WithEvents LabelLastUpdated As TCAdmin.SDK.Web.UI.Label
    Protected WithEvents LabelLastUpdatedDisplay As TCAdmin.SDK.Web.UI.Label
    Protected WithEvents RadMultiPageUpdate As Telerik.Web.UI.RadMultiPage
    Protected WithEvents PageViewVersionInformation As Telerik.Web.UI.RadPageView
    Protected WithEvents PanelCheckUpdates As TCAdmin.SDK.Web.UI.Panel
    Protected WithEvents GridAvailableUpdates As Global.Web.Base.Grid

    ''' <summary>The version of the web part of the panel (this assembly's).</summary>
    Public Shared ReadOnly Property WebVersion As Version
        Get
            Return GetType(CheckUpdates).Assembly.GetName().Version
        End Get
    End Property

    Protected Overrides Sub OnLoad(e As EventArgs)
        MyBase.OnLoad(e)
        Me.TabToolBar1.ButtonSave.Visible = False
        Me.TabToolBar1.ButtonDelete.Visible = False
        Me.LabelMonitorVersionDisplay.Text = "Not available"
        Me.LabelWebVersionDisplay.Text = WebVersion.ToString()
        Me.LabelWebUserDisplay.Text = Environment.UserName
        Me.LabelLastUpdatedDisplay.Text = IO.File.GetLastWriteTime(GetType(CheckUpdates).Assembly.Location).ToString("g", Globalization.CultureInfo.CurrentCulture)
        Try
            TCAdmin.SDK.Update.UpdateServer.CheckForUpdates(WebVersion)
            Me.TabToolBar1.ShowInformation("There are no updates available.")
        Catch ex As Net.WebException
            Me.TabToolBar1.ShowError(ex.Message)
        End Try
    End Sub
End Class
