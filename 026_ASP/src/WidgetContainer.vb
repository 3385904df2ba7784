Imports Web.Base

''' <summary>
''' Code-behind of the widget container (~/Interface/Base/UserControls/WidgetContainer.ascx): the
''' widgets the signed-in user placed (UserWidget), each a user control in a dock in one of the five
''' dock zones; the configuration panel adds one (chosen by module, then widget) to the zone that
''' holds fewest, and a dock's close link removes it. A widget control gets its dock, whose
''' UniqueName is its UserWidget's id (UserWidget.ForWidget).
''' </summary>
Public Class WidgetContainer
    Inherits TCAdmin.SDK.Web.UI.UserControl

    Protected WithEvents RadAjaxManagerProxy1 As Telerik.Web.UI.RadAjaxManagerProxy
    Protected WithEvents RadDockLayout1 As Telerik.Web.UI.RadDockLayout
    Protected WithEvents Message2 As TCAdmin.SDK.Web.UI.Message
    Protected WithEvents RadDockZone1 As Telerik.Web.UI.RadDockZone
    Protected WithEvents RadDockZone2 As Telerik.Web.UI.RadDockZone
    Protected WithEvents RadDockZone3 As Telerik.Web.UI.RadDockZone
    Protected WithEvents RadDockZone4 As Telerik.Web.UI.RadDockZone
    Protected WithEvents RadDockZone5 As Telerik.Web.UI.RadDockZone
    Protected WithEvents RadScriptBlock1 As Telerik.Web.UI.RadScriptBlock
    Protected WithEvents PanelConfiguration As TCAdmin.SDK.Web.UI.Panel
    Protected WithEvents PanelConfigContainer As TCAdmin.SDK.Web.UI.Panel
    Protected WithEvents LabelModule As TCAdmin.SDK.Web.UI.Label
    Protected WithEvents DropDownListModule As TCAdmin.SDK.Web.UI.DropDownList
    Protected WithEvents LabelWidget As TCAdmin.SDK.Web.UI.Label
    Protected WithEvents DropDownListWidget As TCAdmin.SDK.Web.UI.DropDownList
    Protected WithEvents LinkButtonAdd As TCAdmin.SDK.Web.UI.LinkButton
    Protected WithEvents HyperLinkCancel As TCAdmin.SDK.Web.UI.HyperLink
    Protected WithEvents Message1 As TCAdmin.SDK.Web.UI.Message

    ''' <summary>A widget the container can place: its user control and the module it belongs to.</summary>
    Public Class WidgetInfo
        Public Property ModuleId As String
        Public Property ModuleName As String
        Public Property UserControlId As String
        Public Property TabHeader As String
        Public Property Path As String
    End Class

    Public Shared ReadOnly Widgets As New List(Of WidgetInfo) From {
        New WidgetInfo With {.ModuleId = "Base", .ModuleName = "Base", .UserControlId = "ServerResourceMonitor", .TabHeader = "Server Resource Monitor", .Path = "~/Interface/Base/UserControls/Widgets/ServerResourceMonitorWidget.ascx"},
        New WidgetInfo With {.ModuleId = "GameHosting", .ModuleName = "Game Hosting", .UserControlId = "GameTrackerDotCom", .TabHeader = "GameTracker.com", .Path = "~/Interface/GameHosting/UserControls/Widgets/GameTrackerDotComWidget.ascx"}}

    Private Function Zones() As Telerik.Web.UI.RadDockZone()
        Return {Me.RadDockZone1, Me.RadDockZone2, Me.RadDockZone3, Me.RadDockZone4, Me.RadDockZone5}
    End Function

    Protected Overrides Sub OnInit(e As EventArgs)
        MyBase.OnInit(e)
        Dim user As TCAdmin.SDK.Objects.User = TCAdmin.SDK.Web.Session.GetCurrentUser()
        If user Is Nothing Then Return
        For Each widget As UserWidget In UserWidget.GetUserWidgets(user.UserId)
            AddDock(widget)
        Next
    End Sub

    Protected Overrides Sub OnLoad(e As EventArgs)
        MyBase.OnLoad(e)
        Me.HyperLinkCancel.NavigateUrl = "javascript:" & Me.ClientID & "ConfigureWidgets();"
        If Me.IsPostBack Then Return
        Me.DropDownListModule.DataSource = Widgets.Select(Function(w) New With {Key w.ModuleId, Key .Name = w.ModuleName}).Distinct().ToList()
        Me.DropDownListModule.DataBind()
        BindWidgets()
    End Sub

    Protected Overrides Sub OnPreRender(e As EventArgs)
        MyBase.OnPreRender(e)
        If Zones().All(Function(z) z.Controls.Count = 0) Then
            Me.Message2.ShowInformation("There are no widgets on your home page. Add one from the widget configuration.")
        End If
    End Sub

    Private Sub BindWidgets()
        Me.DropDownListWidget.DataSource = Widgets.FindAll(Function(w) w.ModuleId = Me.DropDownListModule.SelectedValue)
        Me.DropDownListWidget.DataBind()
    End Sub

    ''' <summary>Puts the widget's control in a dock in its zone.</summary>
    Private Sub AddDock(widget As UserWidget)
        Dim info As WidgetInfo = Widgets.Find(Function(w) w.UserControlId = widget.UserControlId)
        If info Is Nothing Then Return
        Dim dock As New Telerik.Web.UI.RadDock With {.ID = "Dock" & widget.Id, .Title = info.TabHeader, .UniqueName = widget.Id.ToString()}
        Dim control As TCAdmin.SDK.Web.Widgets.WidgetBase = CType(Me.LoadControl(info.Path), TCAdmin.SDK.Web.Widgets.WidgetBase)
        control.ID = "Widget"
        control.Dock = dock
        dock.Controls.Add(control)
        AddHandler dock.Command, Sub(sender As Object, args As System.Web.UI.WebControls.CommandEventArgs)
                                     If args.CommandName <> "Close" Then Return
                                     widget.Delete()
                                     dock.Parent.Controls.Remove(dock)
                                 End Sub
        Zones()(widget.Zone - 1).Controls.Add(dock)
    End Sub

    Private Sub DropDownListModule_SelectedIndexChanged(sender As Object, e As EventArgs) Handles DropDownListModule.SelectedIndexChanged
        BindWidgets()
    End Sub

    Private Sub LinkButtonAdd_Click(sender As Object, e As EventArgs) Handles LinkButtonAdd.Click
        Dim info As WidgetInfo = Widgets.Find(Function(w) w.UserControlId = Me.DropDownListWidget.SelectedValue)
        If info Is Nothing Then
            Me.Message1.ShowError("Select a widget.")
            Return
        End If
        Dim counts As Integer() = Zones().Select(Function(z) z.Controls.Count).ToArray()
        Dim widget As New UserWidget With {.UserId = TCAdmin.SDK.Web.Session.GetCurrentUser().UserId, .UserControlId = info.UserControlId, .Zone = Array.IndexOf(counts, counts.Min()) + 1}
        widget.Save()
        AddDock(widget)
    End Sub
End Class
