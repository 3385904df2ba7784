Imports System.Web.UI
Imports TCAdmin.GameHosting.SDK.Objects

Namespace Web.GameHosting
    ''' <summary>
    ''' Code-behind of a service's custom command line (~/Interface/GameHosting/UserControls/ServiceCmdLineParametersCustom.ascx),
    ''' the edit form of the service command line page's Custom Commandlines grid: the form viewer asks
    ''' for the command line parameters of the service's game; Preview shows the command line their
    ''' templates make with the values entered, Save keeps it with the service of ?serviceid= and makes
    ''' it the service's own, Delete deletes it. The form is a validator of the page: a required value
    ''' left empty keeps it open with its message.
    ''' </summary>
    Public Class ServiceCmdLineParametersCustom
        Inherits TCAdmin.SDK.Web.UI.UserControl
        Implements IValidator

        Protected WithEvents Message1 As TCAdmin.SDK.Web.UI.Message
        Protected WithEvents LabelDescription As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxDescription As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents FormViewer1 As Global.Web.Base.FormViewer
        Protected WithEvents PanelMessageTarget As System.Web.UI.HtmlControls.HtmlGenericControl
        Protected WithEvents ButtonPreview As TCAdmin.SDK.Web.UI.Button
        Protected WithEvents ButtonApply As TCAdmin.SDK.Web.UI.Button
        Protected WithEvents ButtonDelete As TCAdmin.SDK.Web.UI.Button
        Protected WithEvents ButtonCancel As TCAdmin.SDK.Web.UI.Button

        Private _valid As Boolean = True
        Private _service As Service

        Private ReadOnly Property CommandLine As ServiceCommandLine
            Get
                Return TryCast(DirectCast(Me.NamingContainer, Telerik.Web.UI.GridDataItem).DataItem, ServiceCommandLine)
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
            _service = Service.GetSelectedService()
            If _service Is Nothing Then Return
            Dim line As ServiceCommandLine = Me.CommandLine
            Dim parameters As List(Of TCAdmin.SDK.Objects.CustomVariable) = ServiceCommandLine.GetParameters(_service.GameId)
            Me.FormViewer1.LoadForm(ServiceCommandLine.GetFormItems(parameters), If(line Is Nothing, parameters.ToDictionary(Function(v) v.Name, Function(v) v.DefaultValue), line.Values))
        End Sub

        Protected Overrides Sub OnDataBinding(e As EventArgs)
            MyBase.OnDataBinding(e)
            Me.ButtonDelete.Visible = Me.CommandLine IsNot Nothing
            If Me.CommandLine IsNot Nothing Then Me.TextBoxDescription.Text = Me.CommandLine.Description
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

        Private Sub ButtonPreview_Click(sender As Object, e As EventArgs) Handles ButtonPreview.Click
            If _service IsNot Nothing Then Me.Message1.ShowInformation(ServiceCommandLine.ParametersText(_service.GameId, Me.FormViewer1.GetValues()))
        End Sub

        Private Sub ButtonApply_Click(sender As Object, e As EventArgs) Handles ButtonApply.Click
            If Not _valid OrElse _service Is Nothing Then Return
            Dim line As ServiceCommandLine = If(Me.CommandLine, New ServiceCommandLine With {.ServiceId = _service.Id})
            line.Description = Me.TextBoxDescription.Text.Trim()
            line.Values = Me.FormViewer1.GetValues()
            line.CommandLine = ServiceCommandLine.ParametersText(_service.GameId, line.Values)
            line.Save()
            _service.CustomCommandLine = line.CommandLine
            _service.Save()
        End Sub

        Private Sub ButtonDelete_Click(sender As Object, e As EventArgs) Handles ButtonDelete.Click
            If Me.CommandLine IsNot Nothing Then Me.CommandLine.Delete()
        End Sub
    End Class
End Namespace
