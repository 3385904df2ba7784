Imports TCAdmin.GameHosting.SDK.Objects

Namespace Web.GameHosting
    ''' <summary>
    ''' Code-behind of the parameters of a predefined command line (~/Interface/GameHosting/UserControls/ServiceCmdLineParameters.ascx),
    ''' the edit form of the service command line page's Predefined Commandlines grid: the form viewer
    ''' asks for the custom variables of the service's game that the command line names; Apply, with
    ''' every required value given (else the form stays open with the message), makes the command line
    ''' with those values the service's own.
    ''' </summary>
    Public Class ServiceCmdLineParameters
        Inherits GridEditForm(Of PredefinedCommandLine)

        Protected WithEvents Message1 As TCAdmin.SDK.Web.UI.Message
        Protected WithEvents FormViewer1 As Global.Web.Base.FormViewer

        Protected Overrides Sub OnLoad(e As EventArgs)
            MyBase.OnLoad(e)
            If Me.Item Is Nothing Then Return
            Dim variables As List(Of TCAdmin.SDK.Objects.CustomVariable) = ServiceCommandLine.GetNamedVariables(Me.Item.GameId, Me.Item.CommandLine)
            Me.FormViewer1.LoadForm(ServiceCommandLine.GetFormItems(variables), variables.ToDictionary(Function(v) v.Name, Function(v) v.DefaultValue))
        End Sub

        Public Overrides Sub Validate()
            Me.ErrorMessage = Me.FormViewer1.ValidateForm()
            Me.IsValid = Me.ErrorMessage Is Nothing
            If Not Me.IsValid Then Me.Message1.ShowError(Me.ErrorMessage)
        End Sub

        Protected Overrides Sub SaveItem(line As PredefinedCommandLine)
            Dim service As Service = Service.GetSelectedService()
            If service Is Nothing Then Return
            service.CustomCommandLine = ServiceCommandLine.FillIn(line.CommandLine, Me.FormViewer1.GetValues())
            service.Save()
        End Sub
    End Class
End Namespace
