Imports TCAdmin.GameHosting.SDK.Objects

Namespace Web.GameHosting
    ''' <summary>
    ''' Code-behind of a mod's install settings (~/Interface/GameHosting/UserControls/InstallMod.ascx):
    ''' whether the mod of ?modid= is installed on the service of ?serviceid= with its default values or
    ''' through the configuration editor (the game's config files written again from their forms), as
    ''' the mod allows; save installs it in the service's folder.
    ''' </summary>
    Public Class InstallMod1
        Inherits TCAdmin.SDK.Web.UI.UserControl

        Protected WithEvents RadAjaxManagerProxy1 As Telerik.Web.UI.RadAjaxManagerProxy
        Protected WithEvents TabConfig As Telerik.Web.UI.RadTab
        Protected WithEvents RadTabStripModInstall As Telerik.Web.UI.RadTabStrip
        Protected WithEvents TabToolBar1 As Web.Base.TabToolBar
        Protected WithEvents LabelModInstallUsing As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents RadioButtonDefaultValues As TCAdmin.SDK.Web.UI.RadioButton
        Protected WithEvents RadioButtonConfigEditor As TCAdmin.SDK.Web.UI.RadioButton
        Protected WithEvents TRModInstallUsing As System.Web.UI.HtmlControls.HtmlTableRow
        Protected WithEvents PlaceHolderModInstallSettings As TCAdmin.SDK.Web.UI.PlaceHolder
        Protected WithEvents PanelConfig As TCAdmin.SDK.Web.UI.Panel
        Protected WithEvents PageViewConfig As Telerik.Web.UI.RadPageView
        Protected WithEvents RadMultiPageModInstall As Telerik.Web.UI.RadMultiPage
        Protected WithEvents PanelContainer As TCAdmin.SDK.Web.UI.Panel

        Private _service As Service
        Private _mod As GameMod

        ''' <summary>Hides the control when ?serviceid= and ?modid= name no service of a game and mod of that game; the configuration editor draws the game's config files' forms.</summary>
        Protected Overrides Sub OnLoad(e As EventArgs)
            MyBase.OnLoad(e)
            _service = Service.GetSelectedService()
            _mod = TCAdmin.SDK.Objects.ObjectBase.GetById(Of GameMod)(CInt(Val(Me.Request.QueryString("modid"))))
            If _service Is Nothing OrElse _service.Game Is Nothing OrElse _service.Server Is Nothing OrElse _mod Is Nothing OrElse _mod.GameId <> _service.GameId Then _service = Nothing
            Me.PanelContainer.Visible = _service IsNot Nothing
            If _service Is Nothing Then Return
            Dim forms As List(Of KeyValuePair(Of Integer, String)) = Service.GetConfigEditorForms(_service.GameId)
            Me.TRModInstallUsing.Visible = forms.Count > 0 AndAlso If(_mod.InstallType, "Both") = "Both"
            If _mod.InstallType = "ConfigEditor" Then Me.RadioButtonConfigEditor.Checked = True
            If Me.RadioButtonConfigEditor.Checked AndAlso _mod.InstallType <> "DefaultValues" AndAlso _mod.InstallType <> "Silent" Then Web.Base.FormViewer.AddForms(Me.PlaceHolderModInstallSettings, forms)
        End Sub

        ''' <summary>Save installs the mod in the service's folder, the config files first written from their forms' values with the configuration editor.</summary>
        Private Sub TabToolBar1_ButtonClick(sender As Object, e As Telerik.Web.UI.RadToolBarEventArgs) Handles TabToolBar1.ButtonClick
            If e.Item.Value <> "save" OrElse _service Is Nothing Then Return
            Dim values As New Dictionary(Of Integer, Dictionary(Of String, String))()
            Dim message As String = Web.Base.FormViewer.GetFormsValues(Me.PlaceHolderModInstallSettings, values)
            If message Is Nothing Then
                For Each file As KeyValuePair(Of Integer, Dictionary(Of String, String)) In values
                    _service.WriteConfigFile(TCAdmin.SDK.Objects.ObjectBase.GetById(Of GameConfigFile)(file.Key), file.Value)
                Next
                Try
                    message = _service.InstallMod(_mod)
                Catch ex As Exception When TypeOf ex Is NotSupportedException OrElse TypeOf ex Is IO.IOException
                    message = ex.Message
                End Try
            End If
            If message IsNot Nothing Then
                Me.TabToolBar1.ShowError(message)
            Else
                Me.TabToolBar1.ShowInformation(If(String.IsNullOrEmpty(_mod.InstallMessage), "The mod has been installed.", _mod.InstallMessage))
            End If
        End Sub
    End Class
End Namespace
