Imports TCAdmin.GameHosting.SDK.Objects

Namespace Web.GameHosting
    ''' <summary>
    ''' Code-behind of a service's reinstall (~/Interface/GameHosting/UserControls/ServiceReinstall.ascx):
    ''' whether the service of ?serviceid= is reinstalled with its default values or through the
    ''' configuration editor, now or at a time. Reinstalling its files is the monitor's work (not here yet).
    ''' </summary>
    Public Class ServiceReinstall1
        Inherits TCAdmin.SDK.Web.UI.UserControl

        Protected WithEvents RadAjaxManagerProxy1 As Telerik.Web.UI.RadAjaxManagerProxy
        Protected WithEvents TabConfig As Telerik.Web.UI.RadTab
        Protected WithEvents TabAdvanced As Telerik.Web.UI.RadTab
        Protected WithEvents RadTabStripReinstall As Telerik.Web.UI.RadTabStrip
        Protected WithEvents TabToolBar1 As Web.Base.TabToolBar
        Protected WithEvents LabelReinstallUsing As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents RadioButtonDefaultValues As TCAdmin.SDK.Web.UI.RadioButton
        Protected WithEvents RadioButtonConfigEditor As TCAdmin.SDK.Web.UI.RadioButton
        Protected WithEvents TRReinstallUsing As System.Web.UI.HtmlControls.HtmlTableRow
        Protected WithEvents PlaceHolderReinstallSettings As TCAdmin.SDK.Web.UI.PlaceHolder
        Protected WithEvents PanelConfig As TCAdmin.SDK.Web.UI.Panel
        Protected WithEvents PageViewConfig As Telerik.Web.UI.RadPageView
        Protected WithEvents LabelScheduleReinstall As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents RadioButtonReinstallNow As TCAdmin.SDK.Web.UI.RadioButton
        Protected WithEvents RadioButtonReinstallTime As TCAdmin.SDK.Web.UI.RadioButton
        Protected WithEvents LabelCreateTime As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents DateTimeReinstallTime As Web.Base.DateTimePicker
        Protected WithEvents PanelAdvanced As TCAdmin.SDK.Web.UI.Panel
        Protected WithEvents PageViewAdvanced As Telerik.Web.UI.RadPageView
        Protected WithEvents RadMultiPageReinstall As Telerik.Web.UI.RadMultiPage
        Protected WithEvents PanelContainer As TCAdmin.SDK.Web.UI.Panel

        ''' <summary>Hides the control when ?serviceid= names no service of a game.</summary>
        Protected Overrides Sub OnLoad(e As EventArgs)
            MyBase.OnLoad(e)
            Dim service As Service = Service.GetSelectedService()
            Me.PanelContainer.Visible = service IsNot Nothing
        End Sub
    End Class
End Namespace
