Imports TCAdmin.GameHosting.SDK.Objects

Namespace Web.GameHosting
    ''' <summary>
    ''' Code-behind of a service's custom command line (~/Interface/GameHosting/UserControls/ServiceCmdLineParametersCustom.ascx),
    ''' the edit form of the service command line page's Custom Commandlines grid: the form viewer asks
    ''' for the command line parameters of the service's game; Preview shows the command line their
    ''' templates make with the values entered, Save (with every required value given, else the form
    ''' stays open with the message) keeps it with the service of ?serviceid= and makes it the
    ''' service's own, Delete deletes it.
    ''' </summary>
    Public Class ServiceCmdLineParametersCustom
        Inherits GridEditForm(Of ServiceCommandLine)

        Protected WithEvents Message1 As TCAdmin.SDK.Web.UI.Message
        Protected WithEvents LabelDescription As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxDescription As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents FormViewer1 As Global.Web.Base.FormViewer
        Protected WithEvents PanelMessageTarget As System.Web.UI.HtmlControls.HtmlGenericControl
        Protected WithEvents ButtonPreview As TCAdmin.SDK.Web.UI.Button

        Private _service As Service

        Protected Overrides Sub OnLoad(e As EventArgs)
            MyBase.OnLoad(e)
            _service = Service.GetSelectedService()
            If _service Is Nothing Then Return
            Dim parameters As List(Of TCAdmin.SDK.Objects.CustomVariable) = ServiceCommandLine.GetParameters(_service.GameId)
            Me.FormViewer1.LoadForm(ServiceCommandLine.GetFormItems(parameters), If(Me.Item Is Nothing, parameters.ToDictionary(Function(v) v.Name, Function(v) v.DefaultValue), Me.Item.Values))
        End Sub

        Public Overrides Sub Validate()
            Me.ErrorMessage = Me.FormViewer1.ValidateForm()
            Me.IsValid = Me.ErrorMessage Is Nothing
            If Not Me.IsValid Then Me.Message1.ShowError(Me.ErrorMessage)
        End Sub

        Protected Overrides Sub ShowItem(line As ServiceCommandLine)
            Me.TextBoxDescription.Text = line.Description
        End Sub

        Protected Overrides Function NewItem() As ServiceCommandLine
            Return If(_service Is Nothing, Nothing, New ServiceCommandLine With {.ServiceId = _service.Id})
        End Function

        Private Sub ButtonPreview_Click(sender As Object, e As EventArgs) Handles ButtonPreview.Click
            If _service IsNot Nothing Then Me.Message1.ShowInformation(ServiceCommandLine.ParametersText(_service.GameId, Me.FormViewer1.GetValues()))
        End Sub

        Protected Overrides Sub SaveItem(line As ServiceCommandLine)
            line.Description = Me.TextBoxDescription.Text.Trim()
            line.Values = Me.FormViewer1.GetValues()
            line.CommandLine = ServiceCommandLine.ParametersText(_service.GameId, line.Values)
            line.Save()
            _service.CustomCommandLine = line.CommandLine
            _service.Save()
        End Sub
    End Class
End Namespace
