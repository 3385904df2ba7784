Imports TCAdmin.GameHosting.SDK.Objects

Namespace Web.GameHosting
    ''' <summary>
    ''' Code-behind of a service's reinstall (~/Interface/GameHosting/UserControls/ServiceReinstall.ascx):
    ''' whether the service of ?serviceid= is reinstalled with its default values or through the
    ''' configuration editor, now or at a time; reinstalling empties its folder on its server and writes its
    ''' config files again (now: a reinstall at a time is not taken yet).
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

        Private _service As Service

        ''' <summary>
        ''' Hides the control when ?serviceid= names no service of a game on a server; the configuration
        ''' editor (offered when the game's config files have forms) draws their forms.
        ''' </summary>
        Protected Overrides Sub OnLoad(e As EventArgs)
            MyBase.OnLoad(e)
            _service = Service.GetSelectedService()
            If _service IsNot Nothing AndAlso (_service.Game Is Nothing OrElse _service.Server Is Nothing) Then _service = Nothing
            Me.PanelContainer.Visible = _service IsNot Nothing
            If _service Is Nothing Then Return
            Dim forms As List(Of KeyValuePair(Of Integer, String)) = Service.GetConfigEditorForms(_service.GameId)
            Me.RadioButtonDefaultValues.Enabled = forms.Count > 0
            Me.RadioButtonConfigEditor.Enabled = forms.Count > 0
            If Me.RadioButtonConfigEditor.Checked Then Web.Base.FormViewer.AddForms(Me.PlaceHolderReinstallSettings, forms)
        End Sub

        ''' <summary>Save reinstalls the service now: its folder emptied and its config files written again (from their forms' values with the configuration editor).</summary>
        Private Sub TabToolBar1_ButtonClick(sender As Object, e As Telerik.Web.UI.RadToolBarEventArgs) Handles TabToolBar1.ButtonClick
            If e.Item.Value <> "save" OrElse _service Is Nothing Then Return
            Dim values As New Dictionary(Of Integer, Dictionary(Of String, String))()
            Dim message As String = Web.Base.FormViewer.GetFormsValues(Me.PlaceHolderReinstallSettings, values)
            If message IsNot Nothing Then
                Me.TabToolBar1.ShowError(message)
                Return
            End If
            _service.Reinstall(values)
            Me.TabToolBar1.ShowInformation("The service has been reinstalled.")
        End Sub
    End Class
End Namespace
