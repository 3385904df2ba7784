Imports TCAdmin.SDK.Objects

Namespace Web.Base
    ''' <summary>
    ''' Code-behind of the private network form (~/Interface/Base/UserControls/PrivateNetworkDetails.ascx):
    ''' makes a new private network, or edits or deletes the private network of ?privatenetworkid=.
    ''' The name is required.
    ''' </summary>
    Public Class PrivateNetworkDetails
        Inherits ObjectDetails(Of PrivateNetwork)

        Protected WithEvents RadAjaxManager1 As Telerik.Web.UI.RadAjaxManagerProxy
        Protected WithEvents TabPrivateNetworkInfo As Telerik.Web.UI.RadTab
        Protected WithEvents RadTabStripPrivateNetworkDetails As Telerik.Web.UI.RadTabStrip
        Protected WithEvents LabelName As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxName As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents RequiredFieldValidatorName As TCAdmin.SDK.Web.UI.RequiredFieldValidator
        Protected WithEvents PageViewPrivateNetworkInformation As Telerik.Web.UI.RadPageView
        Protected WithEvents RadMultiPagePrivateNetworkDetails As Telerik.Web.UI.RadMultiPage

        Public Sub New()
            MyBase.New("privatenetworkid", "~/Interface/Base/PrivateNetworks.aspx", "PrivateNetwork", "The private network has been saved.")
        End Sub

        Protected Overrides Sub Show(network As PrivateNetwork)
            Me.TextBoxName.Text = network.Name
        End Sub

        Protected Overrides Sub Fill(network As PrivateNetwork)
            network.Name = Me.TextBoxName.Text.Trim()
        End Sub
    End Class
End Namespace
