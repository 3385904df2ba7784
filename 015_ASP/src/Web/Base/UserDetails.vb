Imports System.Data
Imports System.Globalization
Imports System.Web.UI.HtmlControls
Imports TCAdmin.SDK.Objects

Namespace Web.Base
    ''' <summary>
    ''' Code-behind of the user form (~/Interface/Base/UserControls/UserDetails.ascx). With NewUserMode
    ''' it creates a user (with SubUserMode, a sub user) whose parent is the user of ?userid=, else the
    ''' signed-in user unless an administrator creates a top-level user; without it, it edits the user
    ''' of ?userid= or, on a page without one, the signed-in user's own details. The user type of a
    ''' top-level user and the billing rows are for administrators; the role list holds the roles of
    ''' the parent (the system's for a top-level user) that fit the user type; an administrator needs
    ''' none. A user name already taken, and a password that breaks the security settings' password
    ''' rules, are refused.
    ''' </summary>
    Public Class UserDetails
        Inherits TCAdmin.SDK.Web.UI.UserControl

        Protected WithEvents RadAjaxManager1 As Telerik.Web.UI.RadAjaxManagerProxy
        Protected WithEvents TabUserInfo As Telerik.Web.UI.RadTab
        Protected WithEvents TabProfile As Telerik.Web.UI.RadTab
        Protected WithEvents RadTabStripUserDetails As Telerik.Web.UI.RadTabStrip
        Protected WithEvents TabToolBar1 As Global.Web.Base.TabToolBar
        Protected WithEvents LabelOwnerId As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents LabelOwnerIdDisplay As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents HyperLinkOwnerIdDisplay As TCAdmin.SDK.Web.UI.HyperLink
        Protected WithEvents PanelOwnerId As TCAdmin.SDK.Web.UI.Panel
        Protected WithEvents TRParentUser As HtmlTableRow
        Protected WithEvents LabelUserName As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxLabelUserName As TCAdmin.SDK.Web.UI.TextBoxLabel
        Protected WithEvents RequiredFieldValidatorUserName As TCAdmin.SDK.Web.UI.RequiredFieldValidator
        Protected WithEvents LabelUserType As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents DropDownListUserType As TCAdmin.SDK.Web.UI.DropDownList
        Protected WithEvents LabelUserTypeDisplay As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents PanelUserType As TCAdmin.SDK.Web.UI.Panel
        Protected WithEvents TRUserType As HtmlTableRow
        Protected WithEvents LabelRole As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents DropDownListRole As TCAdmin.SDK.Web.UI.DropDownList
        Protected WithEvents RequiredFieldValidatorDropDownListRole As TCAdmin.SDK.Web.UI.RequiredFieldValidator
        Protected WithEvents TRRole As HtmlTableRow
        Protected WithEvents LabelPassword As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxPassword As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents RequiredFieldValidatorPassword As TCAdmin.SDK.Web.UI.RequiredFieldValidator
        Protected WithEvents LabelStatus As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents DropDownListStatus As TCAdmin.SDK.Web.UI.DropDownList
        Protected WithEvents LabelBillingId As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxBillingId As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents TRBillingId As HtmlTableRow
        Protected WithEvents LabelBillingStatus As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents DropDownListBillingStatus As TCAdmin.SDK.Web.UI.DropDownList
        Protected WithEvents TRBillingStatus As HtmlTableRow
        Protected WithEvents CheckBoxDemoMode As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents TRDemoMode As HtmlTableRow
        Protected WithEvents LabelLastLogin As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents LabelLastLoginDisplay As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents PanelLastLogin As TCAdmin.SDK.Web.UI.Panel
        Protected WithEvents RecordInformation1 As Global.Web.Base.RecordInformation
        Protected WithEvents PageViewUserInformation As Telerik.Web.UI.RadPageView
        Protected WithEvents LabelFirstName As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxFirstName As TCAdmin.SDK.Web.UI.TextBoxLabel
        Protected WithEvents LabelLastName As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxLastName As TCAdmin.SDK.Web.UI.TextBoxLabel
        Protected WithEvents LabelAddress As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxAddress1 As TCAdmin.SDK.Web.UI.TextBoxLabel
        Protected WithEvents TextBoxAddress2 As TCAdmin.SDK.Web.UI.TextBoxLabel
        Protected WithEvents TextBoxAddress3 As TCAdmin.SDK.Web.UI.TextBoxLabel
        Protected WithEvents LabelCity As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxCity As TCAdmin.SDK.Web.UI.TextBoxLabel
        Protected WithEvents LabelState As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxState As TCAdmin.SDK.Web.UI.TextBoxLabel
        Protected WithEvents LabelCountry As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents DropDownListCountry As TCAdmin.SDK.Web.UI.DropDownList
        Protected WithEvents LabelZipCode As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxZipCode As TCAdmin.SDK.Web.UI.TextBoxLabel
        Protected WithEvents LabelHomePhone As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxHomePhone As TCAdmin.SDK.Web.UI.TextBoxLabel
        Protected WithEvents LabelMobilePhone As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxMobilePhone As TCAdmin.SDK.Web.UI.TextBoxLabel
        Protected WithEvents LabelPrimaryEmail As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxPrimaryEmail As TCAdmin.SDK.Web.UI.TextBoxLabel
        Protected WithEvents RegularExpressionValidatorEmail1Valid As TCAdmin.SDK.Web.UI.RegularExpressionValidator
        Protected WithEvents LabelSecondaryEmail As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxSecondaryEmail As TCAdmin.SDK.Web.UI.TextBoxLabel
        Protected WithEvents RegularExpressionValidatorEmail2Valid As TCAdmin.SDK.Web.UI.RegularExpressionValidator
        Protected WithEvents LabelTimeZone As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents DropDownListTimeZone As TCAdmin.SDK.Web.UI.DropDownList
        Protected WithEvents LabelLastLoginProfile As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents LabelLastLoginProfileDisplay As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TRLastLoginProfile As HtmlTableRow
        Protected WithEvents PageViewProfile As Telerik.Web.UI.RadPageView
        Protected WithEvents RadMultiPageUserDetails As Telerik.Web.UI.RadMultiPage
        Protected WithEvents PanelContainer As TCAdmin.SDK.Web.UI.Panel

        ''' <summary>Set by the create pages: the form makes a new user.</summary>
        Public Property NewUserMode As Boolean
        ''' <summary>Set by the sub user pages: the user is a sub user of its parent.</summary>
        Public Property SubUserMode As Boolean
        ''' <summary>Whether the form shows its tool bar; a host that saves the user itself hides it.</summary>
        Public Property DisplayToolBar As Boolean = True

        Private ReadOnly Property CurrentUser As User
            Get
                Return TCAdmin.SDK.Web.Session.GetCurrentUser()
            End Get
        End Property

        ''' <summary>Editing one's own details: no ?userid= and not creating.</summary>
        Private ReadOnly Property MyDetailsMode As Boolean
            Get
                Return Not Me.NewUserMode AndAlso String.IsNullOrEmpty(Me.Request.QueryString("userid"))
            End Get
        End Property

        ''' <summary>The parent of a new user (0: none), or -1 when ?userid= names no user the signed-in user manages.</summary>
        Private Function NewUserOwnerId() As Integer
            If Not String.IsNullOrEmpty(Me.Request.QueryString("userid")) Then
                Dim selected As User = UserSelection.GetSelectedUser()
                Return If(selected Is Nothing, -1, selected.Id)
            End If
            Return If(Me.SubUserMode OrElse Not UserSelection.IsAdministrator(Me.CurrentUser), Me.CurrentUser.Id, 0)
        End Function

        Protected Overrides Sub OnInit(e As EventArgs)
            MyBase.OnInit(e)
            Me.TabToolBar1.ButtonDelete.Visible = False
            Me.TabToolBar1.Visible = Me.DisplayToolBar
        End Sub

        Protected Overrides Sub OnLoad(e As EventArgs)
            MyBase.OnLoad(e)
            Dim user As User = If(Me.NewUserMode, Nothing, UserSelection.GetSelectedUser())
            Dim ownerId As Integer = If(Me.NewUserMode, NewUserOwnerId(), If(user Is Nothing, -1, user.OwnerId))
            If (Not Me.NewUserMode AndAlso user Is Nothing) OrElse ownerId < 0 Then
                Me.PanelContainer.Visible = False
                Return
            End If

            Dim canSetType As Boolean = UserSelection.IsAdministrator(Me.CurrentUser) AndAlso Not Me.SubUserMode AndAlso Not Me.MyDetailsMode AndAlso ownerId = 0
            Me.DropDownListUserType.Visible = canSetType
            Me.LabelUserTypeDisplay.Visible = Not canSetType
            Me.TRUserType.Visible = Not Me.SubUserMode
            Me.TRBillingId.Visible = canSetType
            Me.TRBillingStatus.Visible = canSetType
            Me.TRDemoMode.Visible = canSetType
            Me.LabelStatus.Visible = Not Me.MyDetailsMode
            Me.DropDownListStatus.Visible = Not Me.MyDetailsMode
            Me.TextBoxLabelUserName.ReadOnly = Me.MyDetailsMode
            Me.RequiredFieldValidatorPassword.Enabled = Me.NewUserMode
            Dim owner As User = ObjectBase.GetById(Of User)(ownerId)
            Me.TRParentUser.Visible = owner IsNot Nothing
            If Me.IsPostBack Then
                ShowRoleRow(ownerId)
                Return
            End If

            If Me.CurrentUser.UserType <> UserType.Admin Then Me.DropDownListUserType.Items.Remove(Me.DropDownListUserType.Items.FindByValue(CInt(UserType.Admin).ToString()))
            If owner IsNot Nothing Then
                Dim canOpenOwner As Boolean = UserSelection.CanManage(Me.CurrentUser, owner)
                Me.HyperLinkOwnerIdDisplay.Visible = canOpenOwner
                Me.LabelOwnerIdDisplay.Visible = Not canOpenOwner
                Me.HyperLinkOwnerIdDisplay.Text = owner.UserName
                Me.HyperLinkOwnerIdDisplay.NavigateUrl = "~/Interface/Base/UserHome.aspx?userid=" & owner.Id
                Me.LabelOwnerIdDisplay.Text = owner.UserName
            End If
            Me.DropDownListCountry.DataSource = GetCountries()
            Me.DropDownListCountry.DataBind()
            Me.DropDownListCountry.Items.Insert(0, New System.Web.UI.WebControls.ListItem())
            Me.DropDownListTimeZone.AppendDataBoundItems = True
            Me.DropDownListTimeZone.DataSource = TimeZoneInfo.GetSystemTimeZones()
            Me.DropDownListTimeZone.DataBind()
            If user Is Nothing Then user = New User With {.UserType = UserType.User}
            SelectValue(Me.DropDownListUserType, CInt(user.UserType).ToString())
            Me.LabelUserTypeDisplay.Text = user.UserType.ToString()
            ShowRoleRow(ownerId)
            SelectValue(Me.DropDownListRole, user.RoleId.ToString())
            If Me.NewUserMode Then Return

            Me.RecordInformation1.LoadRecordInformation(user)
            Me.TextBoxLabelUserName.Text = user.UserName
            SelectValue(Me.DropDownListStatus, CInt(user.Status).ToString())
            Me.TextBoxBillingId.Text = user.BillingId
            SelectValue(Me.DropDownListBillingStatus, CInt(user.BillingStatus).ToString())
            Me.CheckBoxDemoMode.Checked = user.DemoMode
            Me.TextBoxFirstName.Text = user.FirstName
            Me.TextBoxLastName.Text = user.LastName
            Me.TextBoxAddress1.Text = user.Address1
            Me.TextBoxAddress2.Text = user.Address2
            Me.TextBoxAddress3.Text = user.Address3
            Me.TextBoxCity.Text = user.City
            Me.TextBoxState.Text = user.State
            SelectValue(Me.DropDownListCountry, user.Country)
            Me.TextBoxZipCode.Text = user.ZipCode
            Me.TextBoxHomePhone.Text = user.HomePhone
            Me.TextBoxMobilePhone.Text = user.MobilePhone
            Me.TextBoxPrimaryEmail.Text = user.Email
            Me.TextBoxSecondaryEmail.Text = user.Email2
            SelectValue(Me.DropDownListTimeZone, user.TimeZone)
        End Sub

        ''' <summary>Fills the role list for the chosen user type; an administrator needs no role.</summary>
        Private Sub ShowRoleRow(ownerId As Integer)
            Dim type As UserType = SelectedUserType()
            Me.TRRole.Visible = type <> UserType.Admin AndAlso Not Me.MyDetailsMode
            If Not Me.TRRole.Visible OrElse (Me.IsPostBack AndAlso Me.DropDownListRole.Items.Count > 0 AndAlso Me.ViewState("RoleType") IsNot Nothing AndAlso CInt(Me.ViewState("RoleType")) = type) Then Return
            Me.ViewState("RoleType") = CInt(type)
            Me.DropDownListRole.Items.Clear()
            For Each role As Role In TCAdmin.SDK.Objects.Role.GetRoles(ownerId)
                If role.IsSubAdminRole = (type = UserType.SubAdmin) Then Me.DropDownListRole.Items.Add(New System.Web.UI.WebControls.ListItem(role.Name, role.Id.ToString()))
            Next
        End Sub

        Private Function SelectedUserType() As UserType
            If Me.DropDownListUserType.Visible AndAlso Me.DropDownListUserType.SelectedItem IsNot Nothing Then Return CType(CInt(Me.DropDownListUserType.SelectedValue), UserType)
            Dim user As User = If(Me.NewUserMode, Nothing, UserSelection.GetSelectedUser())
            Return If(user Is Nothing, UserType.User, user.UserType)
        End Function

        Private Sub TabToolBar1_ButtonClick(sender As Object, e As Telerik.Web.UI.RadToolBarEventArgs) Handles TabToolBar1.ButtonClick
            If e.Item.Value = "save" Then Save()
        End Sub

        Private Sub Save()
            Me.Page.Validate("User")
            If Not Me.Page.IsValid Then Return
            Dim user As User
            If Me.NewUserMode Then
                user = New User With {.OwnerId = NewUserOwnerId(), .IsSubUser = Me.SubUserMode, .UserType = UserType.User}
                If user.OwnerId < 0 Then Return
            Else
                user = UserSelection.GetSelectedUser()
                If user Is Nothing Then Return
            End If
            Dim refusal As String = If(Me.TextBoxPassword.Text.Length = 0, Nothing, SystemSettings.GetSettings().CheckPasswordRules(Me.TextBoxPassword.Text, If(Me.DropDownListUserType.Visible, SelectedUserType(), user.UserType)))
            If refusal IsNot Nothing Then
                Me.TabToolBar1.ShowError(refusal)
                Return
            End If
            If Not Me.TextBoxLabelUserName.ReadOnly Then
                Dim userName As String = Me.TextBoxLabelUserName.Text.Trim()
                Dim holder As User = TCAdmin.SDK.Objects.User.GetUserByUserName(userName)
                If holder IsNot Nothing AndAlso holder.Id <> user.Id Then
                    Me.TabToolBar1.ShowError("The user name " & userName & " is already in use.")
                    Return
                End If
                user.UserName = userName
            End If
            If Me.DropDownListUserType.Visible Then user.UserType = SelectedUserType()
            If Me.TRRole.Visible Then user.RoleId = CInt(Me.DropDownListRole.SelectedValue)
            If Me.TextBoxPassword.Text.Length > 0 Then user.SetPassword(Me.TextBoxPassword.Text)
            If Me.DropDownListStatus.Visible Then user.Status = CType(CInt(Me.DropDownListStatus.SelectedValue), TCAdmin.SDK.Resources.Objects.UserStatus)
            If Me.TRBillingId.Visible Then
                user.BillingId = Me.TextBoxBillingId.Text.Trim()
                user.BillingStatus = CType(CInt(Me.DropDownListBillingStatus.SelectedValue), TCAdmin.SDK.Resources.Objects.BillingStatus)
                user.DemoMode = Me.CheckBoxDemoMode.Checked
            End If
            user.FirstName = Me.TextBoxFirstName.Text.Trim()
            user.LastName = Me.TextBoxLastName.Text.Trim()
            user.Address1 = Me.TextBoxAddress1.Text.Trim()
            user.Address2 = Me.TextBoxAddress2.Text.Trim()
            user.Address3 = Me.TextBoxAddress3.Text.Trim()
            user.City = Me.TextBoxCity.Text.Trim()
            user.State = Me.TextBoxState.Text.Trim()
            user.Country = Me.DropDownListCountry.SelectedValue
            user.ZipCode = Me.TextBoxZipCode.Text.Trim()
            user.HomePhone = Me.TextBoxHomePhone.Text.Trim()
            user.MobilePhone = Me.TextBoxMobilePhone.Text.Trim()
            user.Email = Me.TextBoxPrimaryEmail.Text.Trim()
            user.Email2 = Me.TextBoxSecondaryEmail.Text.Trim()
            user.TimeZone = Me.DropDownListTimeZone.SelectedValue
            Me.RecordInformation1.SaveRecordInformation(user)
            user.Save()
            If Not Me.NewUserMode Then
                Me.TabToolBar1.ShowInformation("The user has been saved.")
                Return
            End If
            ' A new user is shown in the list it belongs to.
            Dim selected As String = If(String.IsNullOrEmpty(Me.Request.QueryString("userid")), String.Empty, "?userid=" & user.OwnerId)
            If Me.SubUserMode Then
                Me.Response.Redirect(If(selected.Length = 0, "~/Interface/Base/SubUsers.aspx", "~/Interface/Base/UserSubUsers.aspx" & selected), True)
            ElseIf user.OwnerId <> 0 Then
                Me.Response.Redirect("~/Interface/Base/UserUsers.aspx?userid=" & user.OwnerId, True)
            Else
                Me.Response.Redirect("~/Interface/Base/Users.aspx", True)
            End If
        End Sub

        Friend Shared Sub SelectValue(list As System.Web.UI.WebControls.ListControl, value As String)
            If value IsNot Nothing AndAlso list.Items.FindByValue(value) IsNot Nothing Then list.SelectedValue = value
        End Sub

        ''' <summary>The countries (country_id: the two-letter code, display_name), by name.</summary>
        Private Shared Function GetCountries() As DataTable
            Dim countries As New DataTable()
            countries.Columns.Add("country_id")
            countries.Columns.Add("display_name")
            Dim seen As New HashSet(Of String)()
            For Each culture As CultureInfo In CultureInfo.GetCultures(CultureTypes.SpecificCultures)
                Dim region As RegionInfo
                Try
                    region = New RegionInfo(culture.Name)
                Catch ex As ArgumentException
                    Continue For
                End Try
                If region.TwoLetterISORegionName.Length = 2 AndAlso seen.Add(region.TwoLetterISORegionName) Then countries.Rows.Add(region.TwoLetterISORegionName, region.EnglishName)
            Next
            countries.DefaultView.Sort = "display_name"
            Return countries.DefaultView.ToTable()
        End Function
    End Class
End Namespace
