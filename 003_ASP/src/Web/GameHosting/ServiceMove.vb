Imports TCAdmin.GameHosting.SDK.Objects

Namespace Web.GameHosting
    ''' <summary>
    ''' Code-behind of a service's move (~/Interface/GameHosting/UserControls/ServiceMove.ascx): the
    ''' server and IP the service of ?serviceid= moves to, now or at a time; save moves it now: its folder
    ''' copied to the other server's disk (the original kept when asked) and its server and IP changed (a
    ''' move at a time is not taken yet).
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

        Private _service As Service

        ''' <summary>Hides the control when ?serviceid= names no service on a server; lists the other servers, and the IPs of the one chosen.</summary>
        Protected Overrides Sub OnLoad(e As EventArgs)
            MyBase.OnLoad(e)
            _service = Service.GetSelectedService()
            If _service IsNot Nothing AndAlso _service.Server Is Nothing Then _service = Nothing
            Me.PanelContainer.Visible = _service IsNot Nothing
            If _service Is Nothing Then Return
            If Not Me.IsPostBack Then Me.Servers1.DataBind()
            Dim server As TCAdmin.SDK.Objects.Server = Me.SelectedServer
            Dim shown As String = If(server Is Nothing, String.Empty, server.Id.ToString())
            If CStr(Me.ViewState("Shown")) <> shown Then
                Me.ViewState("Shown") = shown
                Me.DropDownListServerIps.DataSource = If(server Is Nothing, Nothing, server.GetIps())
                Me.DropDownListServerIps.DataBind()
            End If
        End Sub

        Private ReadOnly Property SelectedServer As TCAdmin.SDK.Objects.Server
            Get
                Return TCAdmin.SDK.Objects.ObjectBase.GetById(Of TCAdmin.SDK.Objects.Server)(CInt(Val(Me.Servers1.SelectedValue)))
            End Get
        End Property

        ''' <summary>Save moves the service now to the chosen server, which must be another one.</summary>
        Private Sub TabToolBar1_ButtonClick(sender As Object, e As Telerik.Web.UI.RadToolBarEventArgs) Handles TabToolBar1.ButtonClick
            If e.Item.Value <> "save" OrElse _service Is Nothing Then Return
            Dim server As TCAdmin.SDK.Objects.Server = Me.SelectedServer
            If server Is Nothing OrElse server.Id = _service.ServerId Then
                Me.TabToolBar1.ShowError("Select the server to move the service to.")
                Return
            End If
            _service.MoveTo(server, Me.DropDownListServerIps.SelectedValue, Me.CheckBoxKeepOriginal.Checked)
            Me.TabToolBar1.ShowInformation("The service has been moved.")
        End Sub
    End Class
End Namespace
