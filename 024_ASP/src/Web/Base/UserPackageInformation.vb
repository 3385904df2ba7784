Imports TCAdmin.SDK.Objects

Namespace Web.Base
    ''' <summary>
    ''' Code-behind of the user package home (~/Interface/Base/UserControls/UserPackageInformation.ascx):
    ''' the user package of ?userpackageid= (of a user the signed-in user manages), its package's name
    ''' on the first tab, its status and its record information, whose notes Save keeps, the game hosting
    ''' module's summary of its slots (~/Interface/GameHosting/UserControls/UserPackageSummary.ascx) on the
    ''' Summary tab, and its actions (UserPackageActions.ascx) on the Actions tab.
    ''' </summary>
    Public Class UserPackageInformation
        Inherits TCAdmin.SDK.Web.UI.UserControl

        Protected WithEvents TabPackageInfo As Telerik.Web.UI.RadTab
        Protected WithEvents TabPackageSummary As Telerik.Web.UI.RadTab
        Protected WithEvents TabPackageActions As Telerik.Web.UI.RadTab
        Protected WithEvents RadTabStripPackageHome As Telerik.Web.UI.RadTabStrip
        Protected WithEvents LabelUserPackageStatus As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents LabelUserPackageStatusDisplay As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents RecordInformation1 As Global.Web.Base.RecordInformation
        Protected WithEvents ButtonSavePackage As TCAdmin.SDK.Web.UI.Button
        Protected WithEvents PlaceHolderRecordInformation As TCAdmin.SDK.Web.UI.PlaceHolder
        Protected WithEvents Message1 As TCAdmin.SDK.Web.UI.Message
        Protected WithEvents PageViewPackageInfo As Telerik.Web.UI.RadPageView
        Protected WithEvents PlaceHolderSummary As TCAdmin.SDK.Web.UI.PlaceHolder
        Protected WithEvents PageViewPackageSummary As Telerik.Web.UI.RadPageView
        Protected WithEvents PlaceHolderActions As TCAdmin.SDK.Web.UI.PlaceHolder
        Protected WithEvents PanelActions As TCAdmin.SDK.Web.UI.Panel
        Protected WithEvents PageViewPackageActions As Telerik.Web.UI.RadPageView
        Protected WithEvents RadMultiPagePackageHome As Telerik.Web.UI.RadMultiPage
        Protected WithEvents PanelContainer As TCAdmin.SDK.Web.UI.Panel

        Private _userPackage As UserPackage

        Protected Overrides Sub OnInit(e As EventArgs)
            MyBase.OnInit(e)
            Dim actions As System.Web.UI.Control = Me.LoadControl("~/Interface/Base/UserControls/UserPackageActions.ascx")
            actions.ID = "UserPackageActions1"
            Me.PlaceHolderActions.Controls.Add(actions)
            Dim summary As System.Web.UI.Control = Me.LoadControl("~/Interface/GameHosting/UserControls/UserPackageSummary.ascx")
            summary.ID = "UserPackageSummary1"
            Me.PlaceHolderSummary.Controls.Add(summary)
        End Sub

        Protected Overrides Sub OnLoad(e As EventArgs)
            MyBase.OnLoad(e)
            _userPackage = UserSelection.GetSelectedUserPackage()
            If _userPackage Is Nothing Then
                Me.PanelContainer.Visible = False
                Return
            End If
            Me.TabPackageInfo.Text = Me.TabPackageInfo.Text.Replace("$[UserPackage.PackageName]", _userPackage.PackageName)
            If Not Me.IsPostBack Then Me.RecordInformation1.LoadRecordInformation(_userPackage)
        End Sub

        ''' <summary>The status, after the actions have run.</summary>
        Protected Overrides Sub OnPreRender(e As EventArgs)
            MyBase.OnPreRender(e)
            Dim current As UserPackage = If(_userPackage Is Nothing, Nothing, ObjectBase.GetById(Of UserPackage)(_userPackage.Id))
            If current IsNot Nothing Then Me.LabelUserPackageStatusDisplay.Text = CInt(current.Status).ToString()
        End Sub

        Private Sub ButtonSavePackage_Click(sender As Object, e As EventArgs) Handles ButtonSavePackage.Click
            If _userPackage Is Nothing Then Return
            Me.RecordInformation1.SaveRecordInformation(_userPackage)
            _userPackage.Save()
            Me.Message1.ShowInformation("The package has been saved.")
        End Sub
    End Class
End Namespace
