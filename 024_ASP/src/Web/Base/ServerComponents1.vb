Imports System.Data
Imports TCAdmin.SDK.Objects
Imports Telerik.Web.UI

Namespace Web.Base
    ''' <summary>
    ''' Code-behind of the server components (~/Interface/Base/UserControls/ServerComponents.ascx):
    ''' each module of the panel as a component of the server of ?serverid=, and whether the server's
    ''' monitor has it installed, as the monitor says on every request. Install and Uninstall ask the
    ''' monitor to install or remove the components whose rows are ticked.
    ''' </summary>
    Public Class ServerComponents1
        Inherits TCAdmin.SDK.Web.UI.UserControl

        Protected WithEvents RadAjaxManagerProxy1 As RadAjaxManagerProxy
        Protected WithEvents TabServerComponents As RadTab
        Protected WithEvents RadTabStripServerComponents As RadTabStrip
        Protected WithEvents TabToolBar1 As TabToolBar
        Protected WithEvents GridComponents As Grid
        Protected WithEvents PageViewServerComponents As RadPageView
        Protected WithEvents RadMultiPageServerComponents As RadMultiPage

        Private _server As Server
        Private _install As RadToolBarButton
        Private _uninstall As RadToolBarButton

        Protected Overrides Sub OnInit(e As EventArgs)
            MyBase.OnInit(e)
            Me.TabToolBar1.ButtonSave.Visible = False
            Me.TabToolBar1.ButtonDelete.Visible = False
            _install = Me.TabToolBar1.AddButton("Install", "install", "TabToolBarSaveButton")
            _uninstall = Me.TabToolBar1.AddButton("Uninstall", "uninstall", "TabToolBarDeleteButton")
        End Sub

        Protected Overrides Sub OnLoad(e As EventArgs)
            MyBase.OnLoad(e)
            Dim id As Integer
            If Integer.TryParse(Me.Request.QueryString("serverid"), id) Then _server = ObjectBase.GetById(Of Server)(id)
            _install.Visible = _server IsNot Nothing
            _uninstall.Visible = _server IsNot Nothing
            Dim serverId As Integer = If(_server Is Nothing, -1, _server.Id)
            Me.GridComponents.Filter = Function(o) DirectCast(o, ModuleComponent).ServerId = serverId
            If _server IsNot Nothing Then Refresh()
        End Sub

        ''' <summary>Keeps a component of the server for each module, with what the monitor says of it.</summary>
        Private Sub Refresh()
            Dim monitor As TCAdmin.SDK.ServerMonitor = _server.GetMonitor()
            Dim components As List(Of ModuleComponent) = ObjectBase.GetList(Of ModuleComponent)().FindAll(Function(c) c.ServerId = _server.Id)
            For Each row As DataRow In TCAdmin.SDK.Web.PagePermissions.GetModules().Rows
                Dim moduleId As String = CStr(row("module_id"))
                Dim component As ModuleComponent = components.Find(Function(c) c.ModuleId = moduleId)
                Dim name As String = CStr(row("display_name"))
                Dim installed As Boolean = monitor.IsComponentInstalled(name)
                If component IsNot Nothing AndAlso component.Name = name AndAlso component.Installed = installed Then Continue For
                component = If(component, New ModuleComponent With {.ServerId = _server.Id, .ModuleId = moduleId})
                component.Name = name
                component.Installed = installed
                component.Save()
            Next
        End Sub

        Private Sub TabToolBar1_ButtonClick(sender As Object, e As RadToolBarEventArgs) Handles TabToolBar1.ButtonClick
            If _server Is Nothing OrElse (e.Item.Value <> "install" AndAlso e.Item.Value <> "uninstall") Then Return
            Dim chosen As List(Of ObjectBase) = Me.GridComponents.SelectedObjects
            If chosen.Count = 0 Then
                Me.TabToolBar1.ShowError("Choose the components.")
                Return
            End If
            Dim monitor As TCAdmin.SDK.ServerMonitor = _server.GetMonitor()
            For Each component As ModuleComponent In chosen
                If e.Item.Value = "install" Then monitor.InstallComponent(component.Name) Else monitor.UninstallComponent(component.Name)
            Next
            Refresh()
            Me.TabToolBar1.ShowInformation(If(e.Item.Value = "install", "The components have been installed.", "The components have been uninstalled."))
        End Sub
    End Class
End Namespace
