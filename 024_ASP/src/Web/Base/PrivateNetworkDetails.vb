Imports TCAdmin.SDK.Objects

Namespace Web.Base
    ''' <summary>
    ''' Code-behind of the private network form (~/Interface/Base/UserControls/PrivateNetworkDetails.ascx):
    ''' with NewPrivateNetworkMode it creates a private network; without it, it edits (or deletes)
    ''' the private network of ?privatenetworkid=. The name is required.
    ''' </summary>
    Public Class PrivateNetworkDetails
        Inherits TCAdmin.SDK.Web.UI.UserControl

        Protected WithEvents RadAjaxManager1 As Telerik.Web.UI.RadAjaxManagerProxy
        Protected WithEvents TabPrivateNetworkInfo As Telerik.Web.UI.RadTab
        Protected WithEvents RadTabStripPrivateNetworkDetails As Telerik.Web.UI.RadTabStrip
        Protected WithEvents TabToolBar1 As Global.Web.Base.TabToolBar
        Protected WithEvents LabelName As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxName As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents RequiredFieldValidatorName As TCAdmin.SDK.Web.UI.RequiredFieldValidator
        Protected WithEvents RecordInformation1 As Global.Web.Base.RecordInformation
        Protected WithEvents PageViewPrivateNetworkInformation As Telerik.Web.UI.RadPageView
        Protected WithEvents RadMultiPagePrivateNetworkDetails As Telerik.Web.UI.RadMultiPage
        Protected WithEvents PanelContainer As TCAdmin.SDK.Web.UI.Panel

        Private Const ListUrl As String = "~/Interface/Base/PrivateNetworks.aspx"

        ''' <summary>Set by the create page (before Load): the form makes a new private network.</summary>
        Public Property NewPrivateNetworkMode As Boolean

        Private _network As PrivateNetwork

        Protected Overrides Sub OnLoad(e As EventArgs)
            MyBase.OnLoad(e)
            If Not Me.NewPrivateNetworkMode Then
                Dim id As Integer
                If Integer.TryParse(Me.Request.QueryString("privatenetworkid"), id) Then _network = ObjectBase.GetById(Of PrivateNetwork)(id)
                If _network Is Nothing Then
                    Me.PanelContainer.Visible = False
                    Return
                End If
            End If
            Me.TabToolBar1.ButtonDelete.Visible = Not Me.NewPrivateNetworkMode
            If Me.IsPostBack Then Return
            Dim network As PrivateNetwork = If(_network, New PrivateNetwork())
            Me.TextBoxName.Text = network.Name
            Me.RecordInformation1.LoadRecordInformation(network)
        End Sub

        Private Sub TabToolBar1_ButtonClick(sender As Object, e As Telerik.Web.UI.RadToolBarEventArgs) Handles TabToolBar1.ButtonClick
            If _network Is Nothing AndAlso Not Me.NewPrivateNetworkMode Then Return
            Select Case e.Item.Value
                Case "save"
                    Me.Page.Validate("PrivateNetwork")
                    If Not Me.Page.IsValid Then Return
                    Dim network As PrivateNetwork = If(_network, New PrivateNetwork())
                    network.Name = Me.TextBoxName.Text.Trim()
                    Me.RecordInformation1.SaveRecordInformation(network)
                    network.Save()
                    If Me.NewPrivateNetworkMode Then Me.Response.Redirect(ListUrl, True)
                    Me.TabToolBar1.ShowInformation("The private network has been saved.")
                Case "delete"
                    _network.Delete()
                    Me.Response.Redirect(ListUrl, True)
                Case "cancel"
                    Me.Response.Redirect(ListUrl, True)
            End Select
        End Sub
    End Class
End Namespace
