Imports TCAdmin.SDK.Objects

Namespace Web.Base
    ''' <summary>
    ''' Code-behind of the user package form (~/Interface/Base/UserControls/UserPackageDetails.ascx).
    ''' With NewUserPackageMode it gives a reseller package to the user of ?userid= (else the
    ''' signed-in user); without it, it edits the user package of ?userpackageid= and can delete it.
    ''' Either needs a user the signed-in user manages. Only an enabled package is given out: the list
    ''' offers the enabled packages (and the one the user package has), and a save is refused when the
    ''' chosen package is gone or was disabled meanwhile. The modules' tabs of the form show and keep
    ''' their settings with the user package (LoadSettings, SaveSettings).
    ''' </summary>
    Public Class UserPackageDetails
        Inherits TCAdmin.SDK.Web.UI.UserControl

        Protected WithEvents TabServerIpInfo As Telerik.Web.UI.RadTab
        Protected WithEvents RadTabStripUserPackageDetails As Telerik.Web.UI.RadTabStrip
        Protected WithEvents TabToolBar1 As Global.Web.Base.TabToolBar
        Protected WithEvents LabelPackage As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents DropDownListPackage As TCAdmin.SDK.Web.UI.DropDownList
        Protected WithEvents LabelStatus As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents DropDownListStatus As TCAdmin.SDK.Web.UI.DropDownList
        Protected WithEvents LabelBillingId As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxBillingId As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents LabelBillingStatus As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents DropDownListBillingStatus As TCAdmin.SDK.Web.UI.DropDownList
        Protected WithEvents RecordInformation1 As Global.Web.Base.RecordInformation
        Protected WithEvents PageViewUserPackageInformation As Telerik.Web.UI.RadPageView
        Protected WithEvents RadMultiPageUserPackageDetails As Telerik.Web.UI.RadMultiPage
        Protected WithEvents PanelContainer As TCAdmin.SDK.Web.UI.Panel

        ''' <summary>Set by the create page (before Load): the form gives a new package to the user.</summary>
        Public Property NewUserPackageMode As Boolean

        Private _user As User
        Private _userPackage As UserPackage

        Private ReadOnly Property ListUrl As String
            Get
                Return "~/Interface/Base/UserPackages.aspx?userid=" & _user.Id
            End Get
        End Property

        Protected Overrides Sub OnLoad(e As EventArgs)
            MyBase.OnLoad(e)
            If Me.NewUserPackageMode Then
                _user = UserSelection.GetSelectedUser()
            Else
                _userPackage = UserSelection.GetSelectedUserPackage()
                If _userPackage IsNot Nothing Then _user = ObjectBase.GetById(Of User)(_userPackage.UserId)
            End If
            If _user Is Nothing Then
                Me.PanelContainer.Visible = False
                Return
            End If
            Me.TabToolBar1.ButtonDelete.Visible = Not Me.NewUserPackageMode
            If Me.IsPostBack Then Return

            Dim packages As List(Of Package) = Package.GetEnabledPackages()
            If _userPackage IsNot Nothing AndAlso Not packages.Exists(Function(p) p.Id = _userPackage.PackageId) Then
                Dim current As Package = ObjectBase.GetById(Of Package)(_userPackage.PackageId)
                If current IsNot Nothing Then packages.Insert(0, current)
            End If
            Me.DropDownListPackage.DataSource = packages
            Me.DropDownListPackage.DataBind()
            ' The modules' tabs are in other parts: late bound.
            Me.DynamicTabControls.ForEach(Sub(c) CObj(c).LoadSettings(If(_userPackage, New UserPackage())))
            If _userPackage Is Nothing Then Return
            UserDetails.SelectValue(Me.DropDownListPackage, _userPackage.PackageId.ToString())
            UserDetails.SelectValue(Me.DropDownListStatus, CInt(_userPackage.Status).ToString())
            Me.TextBoxBillingId.Text = _userPackage.BillingId
            UserDetails.SelectValue(Me.DropDownListBillingStatus, CInt(_userPackage.BillingStatus).ToString())
            Me.RecordInformation1.LoadRecordInformation(_userPackage)
        End Sub

        Private Sub TabToolBar1_ButtonClick(sender As Object, e As Telerik.Web.UI.RadToolBarEventArgs) Handles TabToolBar1.ButtonClick
            If _user Is Nothing Then Return
            Select Case e.Item.Value
                Case "save"
                    Save()
                Case "delete"
                    If _userPackage IsNot Nothing Then _userPackage.Delete()
                    Me.Response.Redirect(Me.ListUrl, True)
            End Select
        End Sub

        Private Sub Save()
            Dim packageId As Integer
            Integer.TryParse(Me.DropDownListPackage.SelectedValue, packageId)
            Dim package As Package = ObjectBase.GetById(Of Package)(packageId)
            If package Is Nothing Then
                Me.TabToolBar1.ShowError("Select a package.")
                Return
            End If
            If Not package.Enabled AndAlso (_userPackage Is Nothing OrElse _userPackage.PackageId <> packageId) Then
                Me.TabToolBar1.ShowError("The package " & package.Name & " is disabled.")
                Return
            End If
            Dim userPackage As UserPackage = If(_userPackage, New UserPackage With {.UserId = _user.Id})
            userPackage.PackageId = packageId
            userPackage.Status = CType(CInt(Me.DropDownListStatus.SelectedValue), TCAdmin.SDK.Resources.Objects.PackageStatus)
            userPackage.BillingId = Me.TextBoxBillingId.Text.Trim()
            userPackage.BillingStatus = CType(CInt(Me.DropDownListBillingStatus.SelectedValue), TCAdmin.SDK.Resources.Objects.BillingStatus)
            Me.DynamicTabControls.ForEach(Sub(c) CObj(c).SaveSettings(userPackage))
            Me.RecordInformation1.SaveRecordInformation(userPackage)
            userPackage.Save()
            If Me.NewUserPackageMode Then Me.Response.Redirect(Me.ListUrl, True)
            Me.TabToolBar1.ShowInformation("The package has been saved.")
        End Sub
    End Class
End Namespace
