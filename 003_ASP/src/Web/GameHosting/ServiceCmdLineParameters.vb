Imports System.Web.UI
Imports TCAdmin.GameHosting.SDK.Objects

Namespace Web.GameHosting
    ''' <summary>
    ''' Code-behind of the parameters of a predefined command line (~/Interface/GameHosting/UserControls/ServiceCmdLineParameters.ascx),
    ''' the edit form of the service command line page's Predefined Commandlines grid: the form viewer
    ''' asks for the custom variables of the service's game that the command line names; Apply, with
    ''' every required value given, makes the command line with those values the service's own.
    ''' The form is a validator of the page: a required value left empty keeps it open with its message.
    ''' </summary>
    Public Class ServiceCmdLineParameters
        Inherits TCAdmin.SDK.Web.UI.UserControl
        Implements IValidator

        Protected WithEvents Message1 As TCAdmin.SDK.Web.UI.Message
        Protected WithEvents FormViewer1 As Global.Web.Base.FormViewer
        Protected WithEvents ButtonApply As TCAdmin.SDK.Web.UI.Button
        Protected WithEvents ButtonCancel As TCAdmin.SDK.Web.UI.Button

        Private _valid As Boolean = True

        Private ReadOnly Property CommandLine As PredefinedCommandLine
            Get
                Return TryCast(DirectCast(Me.NamingContainer, Telerik.Web.UI.GridDataItem).DataItem, PredefinedCommandLine)
            End Get
        End Property

        Protected Overrides Sub OnInit(e As EventArgs)
            MyBase.OnInit(e)
            Me.Page.Validators.Add(Me)
        End Sub

        Protected Overrides Sub OnUnload(e As EventArgs)
            Me.Page.Validators.Remove(Me)
            MyBase.OnUnload(e)
        End Sub

        Protected Overrides Sub OnLoad(e As EventArgs)
            MyBase.OnLoad(e)
            Dim line As PredefinedCommandLine = Me.CommandLine
            If line Is Nothing Then Return
            Dim variables As List(Of TCAdmin.SDK.Objects.CustomVariable) = ServiceCommandLine.GetNamedVariables(line.GameId, line.CommandLine)
            Me.FormViewer1.LoadForm(ServiceCommandLine.GetFormItems(variables), variables.ToDictionary(Function(v) v.Name, Function(v) v.DefaultValue))
        End Sub

        Public Property ErrorMessage As String Implements IValidator.ErrorMessage

        Public Property IsValid As Boolean Implements IValidator.IsValid
            Get
                Return _valid
            End Get
            Set(value As Boolean)
                _valid = value
            End Set
        End Property

        Public Sub Validate() Implements IValidator.Validate
            Me.ErrorMessage = Me.FormViewer1.ValidateForm()
            _valid = Me.ErrorMessage Is Nothing
            If Not _valid Then Me.Message1.ShowError(Me.ErrorMessage)
        End Sub

        Private Sub ButtonApply_Click(sender As Object, e As EventArgs) Handles ButtonApply.Click
            Dim service As Service = Service.GetSelectedService()
            If Not _valid OrElse service Is Nothing OrElse Me.CommandLine Is Nothing Then Return
            service.CustomCommandLine = ServiceCommandLine.FillIn(Me.CommandLine.CommandLine, Me.FormViewer1.GetValues())
            service.Save()
        End Sub
    End Class
End Namespace
