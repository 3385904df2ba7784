Imports TCAdmin.GameHosting.SDK.Objects

Namespace Web.GameHosting
    ''' <summary>
    ''' Code-behind of a service's maps (~/Interface/GameHosting/UserControls/ServiceMaps.ascx): the map
    ''' packs of the game of the service of ?serviceid=, with the comments of the one chosen.
    ''' </summary>
    Public Class ServiceMaps1
        Inherits TCAdmin.SDK.Web.UI.UserControl

        Protected WithEvents TabMapPacks As Telerik.Web.UI.RadTab
        Protected WithEvents RadTabStripMapPacks As Telerik.Web.UI.RadTabStrip
        Protected WithEvents TabToolBar1 As Web.Base.TabToolBar
        Protected WithEvents LabelMapPack As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents DropDownListMapPack As TCAdmin.SDK.Web.UI.DropDownList
        Protected WithEvents LabelComments As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents LabelCommentsDisplay As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TRComments As System.Web.UI.HtmlControls.HtmlTableRow
        Protected WithEvents LabelMapList As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents ListBoxMapList As Telerik.Web.UI.RadListBox
        Protected WithEvents TRMapList As System.Web.UI.HtmlControls.HtmlTableRow
        Protected WithEvents CheckBoxOverwriteFiles As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents PanelMapPacks As TCAdmin.SDK.Web.UI.Panel
        Protected WithEvents PageViewMapPacks As Telerik.Web.UI.RadPageView
        Protected WithEvents RadMultiPageMapPacks As Telerik.Web.UI.RadMultiPage
        Protected WithEvents PanelContainer As TCAdmin.SDK.Web.UI.Panel

        ''' <summary>Fills the map pack list (on every request, before the posted values load).</summary>
        Protected Overrides Sub OnInit(e As EventArgs)
            MyBase.OnInit(e)
            Dim service As Service = Service.GetSelectedService()
            If service Is Nothing Then Return
            For Each pack As GameMapPack In TCAdmin.SDK.Objects.ObjectBase.GetList(Of GameMapPack)().FindAll(Function(p) p.GameId = service.GameId)
                Me.DropDownListMapPack.Items.Add(New System.Web.UI.WebControls.ListItem(pack.Name, pack.Id.ToString()))
            Next
        End Sub

        ''' <summary>Hides the control when ?serviceid= names no service of a game; shows the comments of the chosen map pack.</summary>
        Protected Overrides Sub OnLoad(e As EventArgs)
            MyBase.OnLoad(e)
            Dim service As Service = Service.GetSelectedService()
            Me.PanelContainer.Visible = service IsNot Nothing AndAlso service.Game IsNot Nothing
            ShowMapPack()
        End Sub

        Private Sub DropDownListMapPack_SelectedIndexChanged(sender As Object, e As EventArgs) Handles DropDownListMapPack.SelectedIndexChanged
            ShowMapPack()
        End Sub

        ''' <summary>The comments of the chosen map pack. Its maps, and installing them in the service's folder, are the monitor's (not here yet).</summary>
        Private Sub ShowMapPack()
            Dim id As Integer
            Integer.TryParse(Me.DropDownListMapPack.SelectedValue, id)
            Dim pack As GameMapPack = TCAdmin.SDK.Objects.ObjectBase.GetById(Of GameMapPack)(id)
            Me.LabelCommentsDisplay.Text = If(pack Is Nothing, String.Empty, System.Web.HttpUtility.HtmlEncode(pack.Comments))
            Me.TRComments.Visible = pack IsNot Nothing AndAlso Not String.IsNullOrEmpty(pack.Comments)
            Me.TRMapList.Visible = False
        End Sub
    End Class
End Namespace
