Imports TCAdmin.GameHosting.SDK.Objects

Namespace Web.GameHosting
    ''' <summary>
    ''' Code-behind of a service's move (~/Interface/GameHosting/UserControls/ServiceMove.ascx): the
    ''' server and IP the service of ?serviceid= moves to, now or at a time. Moving its files is the
    ''' monitor's work (not here yet).
    ''' </summary>
    Public Class ServiceMove
        Inherits TCAdmin.SDK.Web.UI.UserControl

        Protected WithEvents TabConfig As Telerik.Web.UI.RadTab
        Protected WithEvents TabAdvanced As Telerik.Web.UI.RadTab
        Protected WithEvents RadTabStripMove As Telerik.Web.UI.RadTabStrip
        Protected WithEvents TabToolBar1 As Web.Base.TabToolBar
        Protected WithEvents LabelMoveTo As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents Servers1 As Web.Base.ServerSelection
        Protected WithEvents LabelServerIp As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents DropDownListServerIps As TCAdmin.SDK.Web.UI.DropDownList
        Protected WithEvents CheckBoxKeepOriginal As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents PanelConfig As TCAdmin.SDK.Web.UI.Panel
        Protected WithEvents PageViewConfig As Telerik.Web.UI.RadPageView
        Protected WithEvents LabelScheduleMove As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents RadioButtonMoveNow As TCAdmin.SDK.Web.UI.RadioButton
        Protected WithEvents RadioButtonMoveTime As TCAdmin.SDK.Web.UI.RadioButton
        Protected WithEvents LabelCreateTime As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents DateTimeMoveTime As Web.Base.DateTimePicker
        Protected WithEvents PanelAdvanced As TCAdmin.SDK.Web.UI.Panel
        Protected WithEvents PageViewAdvanced As Telerik.Web.UI.RadPageView
        Protected WithEvents RadMultiPageMove As Telerik.Web.UI.RadMultiPage
        Protected WithEvents PanelContainer As TCAdmin.SDK.Web.UI.Panel

        ''' <summary>Hides the control when ?serviceid= names no service of a game.</summary>
        Protected Overrides Sub OnLoad(e As EventArgs)
            MyBase.OnLoad(e)
            Dim service As Service = Service.GetSelectedService()
            Me.PanelContainer.Visible = service IsNot Nothing
        End Sub
    End Class
End Namespace
