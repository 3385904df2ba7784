Namespace Web.Base
    ''' <summary>
    ''' Code-behind of the general settings control (~/Interface/Base/UserControls/GeneralSettings.ascx):
    ''' the site map of the system settings pages, each a link to its page.
    ''' </summary>
    Public Class GeneralSettings1
        Inherits TCAdmin.SDK.Web.UI.UserControl

        Protected WithEvents PanelContainer As TCAdmin.SDK.Web.UI.Panel
        Protected WithEvents DivDetail As System.Web.UI.HtmlControls.HtmlGenericControl
        Protected WithEvents RadSiteMap1 As Telerik.Web.UI.RadSiteMap

        ''' <summary>The settings pages, in the order the site map shows them.</summary>
        Private Shared ReadOnly SettingsPages As String() = {"CompanyInfo", "SecuritySettings", "ApiSettings", "MailServerSettings", "RemoteDbConnection", "Tools", "Languages", "Themes", "MailTemplates", "CheckUpdates", "About"}

        Protected Overrides Sub OnLoad(e As EventArgs)
            MyBase.OnLoad(e)
            For Each name As String In SettingsPages
                Dim text As String = System.Text.RegularExpressions.Regex.Replace(name, "(?<=[a-z])(?=[A-Z])", " ")
                Me.RadSiteMap1.Nodes.Add(New Telerik.Web.UI.RadSiteMapNode(text, "~/Interface/Base/" & name & ".aspx"))
            Next
        End Sub
    End Class
End Namespace
