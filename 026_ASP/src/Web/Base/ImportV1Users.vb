Imports System.Data
Imports TCAdmin.SDK.Objects

Namespace Web.Base
    ''' <summary>
    ''' Code-behind of the import of version-1 users (~/Interface/Base/UserControls/ImportV1Users.ascx),
    ''' in two steps: the version-1 database (an Access file or a MySQL server), then the role for the
    ''' imported users and the users to import (with their sub users, when asked), listed with a warning
    ''' where the user name is already taken. The import itself runs on the import monitor page.
    ''' </summary>
    Public Class ImportV1Users
        Inherits TCAdmin.SDK.Web.UI.UserControl

        Protected WithEvents LabelStepInfo As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents LabelV1DBMS As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents DropDownListV1DBMS As TCAdmin.SDK.Web.UI.DropDownList
        Protected WithEvents LabelV1DatabaseFile As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxV1DatabaseFile As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents TRMicrosoftAccessInfo As System.Web.UI.HtmlControls.HtmlTableRow
        Protected WithEvents Label64bit As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TRAccess64bit As System.Web.UI.HtmlControls.HtmlTableRow
        Protected WithEvents LabelMySqlServer As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxMySqlServer As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents LabelMySqlUser As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxMySqlUser As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents LabelMySqlPassword As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxMySqlPassword As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents LabelMySqlDatabase As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxMySqlDatabase As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents PlaceHolderMySqlInfo As TCAdmin.SDK.Web.UI.PlaceHolder
        Protected WithEvents PlaceHolder1 As TCAdmin.SDK.Web.UI.PlaceHolder
        Protected WithEvents LabelUserRole As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents DropDownListUserRole As TCAdmin.SDK.Web.UI.DropDownList
        Protected WithEvents CheckBoxImportSubUsers As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents GridV1Users As TCAdmin.SDK.Web.UI.RadGrid
        Protected WithEvents HiddenFieldUnselectable As TCAdmin.SDK.Web.UI.HiddenField
        Protected WithEvents PlaceHolder2 As TCAdmin.SDK.Web.UI.PlaceHolder
        Protected WithEvents Message1 As TCAdmin.SDK.Web.UI.Message
        Protected WithEvents ButtonBack As TCAdmin.SDK.Web.UI.Button
        Protected WithEvents ButtonNext As TCAdmin.SDK.Web.UI.Button
        Protected WithEvents ButtonImport As TCAdmin.SDK.Web.UI.Button
        Protected WithEvents PanelButtons As TCAdmin.SDK.Web.UI.Panel
        Protected WithEvents PanelConfiguration As TCAdmin.SDK.Web.UI.Panel
        Protected WithEvents RadScriptBlock1 As Telerik.Web.UI.RadScriptBlock

        ''' <summary>The version-1 users read in step 1, with their IMPORT_WARNING.</summary>
        Private Property V1Users As DataTable
            Get
                Return CType(Me.ViewState("V1Users"), DataTable)
            End Get
            Set(value As DataTable)
                Me.ViewState("V1Users") = value
            End Set
        End Property

        Private ReadOnly Property CurrentUser As User
            Get
                Return TCAdmin.SDK.Web.Session.GetCurrentUser()
            End Get
        End Property

        Protected Overrides Sub OnPreRender(e As EventArgs)
            MyBase.OnPreRender(e)
            Dim access As Boolean = Me.DropDownListV1DBMS.SelectedValue = "MSACCESS"
            Dim secondStep As Boolean = Me.V1Users IsNot Nothing
            Me.TRMicrosoftAccessInfo.Visible = access
            Me.TRAccess64bit.Visible = access AndAlso Environment.Is64BitProcess
            Me.PlaceHolderMySqlInfo.Visible = Not access
            Me.PlaceHolder1.Visible = Not secondStep
            Me.PlaceHolder2.Visible = secondStep
            Me.ButtonNext.Visible = Not secondStep
            Me.ButtonBack.Visible = secondStep
            Me.ButtonImport.Visible = secondStep
            Me.LabelStepInfo.Text = If(secondStep, "Step 2 of 2: select the users to import.", "Step 1 of 2: select the version 1 database.")
        End Sub

        Private Sub GridV1Users_NeedDataSource(sender As Object, e As EventArgs) Handles GridV1Users.NeedDataSource
            If Me.V1Users IsNot Nothing Then Me.GridV1Users.DataSource = New DataView(Me.V1Users, "PARENT_ID IS NULL OR PARENT_ID = ''", Nothing, DataViewRowState.CurrentRows)
        End Sub

        Private Sub ButtonNext_Click(sender As Object, e As EventArgs) Handles ButtonNext.Click
            Dim users As DataTable
            Try
                users = TCAdmin.SDK.Import.V1Database.GetUsers(Me.DropDownListV1DBMS.SelectedValue, Me.TextBoxV1DatabaseFile.Text.Trim(), Me.TextBoxMySqlServer.Text.Trim(),
                                                               Me.TextBoxMySqlUser.Text.Trim(), Me.TextBoxMySqlPassword.Text, Me.TextBoxMySqlDatabase.Text.Trim())
            Catch ex As ApplicationException
                Me.Message1.ShowError(ex.Message)
                Return
            End Try
            For Each column As String In {"USER_ID", "USER_NAME", "FIRST_NAME", "LAST_NAME", "EMAIL1", "BILLING_ID", "PARENT_ID", "IMPORT_WARNING"}
                If Not users.Columns.Contains(column) Then users.Columns.Add(column)
            Next
            Me.V1Users = users
            SetWarnings()
            Me.DropDownListUserRole.DataSource = UserSelection.GetRolesOf(Me.CurrentUser).FindAll(Function(r) Not r.IsSubAdminRole)
            Me.DropDownListUserRole.DataBind()
        End Sub

        Private Sub ButtonBack_Click(sender As Object, e As EventArgs) Handles ButtonBack.Click
            Me.V1Users = Nothing
        End Sub

        Private Sub ButtonImport_Click(sender As Object, e As EventArgs) Handles ButtonImport.Click
            Dim selected As New HashSet(Of String)(From item In Me.GridV1Users.SelectedItems Select CStr(item.GetDataKeyValue("USER_ID")))
            If selected.Count = 0 Then
                Me.Message1.ShowError("Select the users to import.")
                Return
            End If
            Dim job As DataTable = Me.V1Users.Clone()
            For Each row As DataRow In Me.V1Users.Rows
                If selected.Contains(CStr(row("USER_ID"))) OrElse (Me.CheckBoxImportSubUsers.Checked AndAlso selected.Contains(If(TryCast(row("PARENT_ID"), String), String.Empty))) Then job.ImportRow(row)
            Next
            Dim roleId As Integer
            Integer.TryParse(Me.DropDownListUserRole.SelectedValue, roleId)
            job.ExtendedProperties("RoleId") = roleId
            job.ExtendedProperties("OwnerId") = If(UserSelection.IsAdministrator(Me.CurrentUser), 0, Me.CurrentUser.UserId)
            Me.Message1.ShowInformation(MonitorJob.Run(Me, "ImportV1Users", job).Replace(vbLf, "<br/>"))
            SetWarnings()
        End Sub

        ''' <summary>Warns of each user whose user name is taken; those rows can't be selected (by their index in the list).</summary>
        Private Sub SetWarnings()
            Dim users As DataTable = Me.V1Users
            Dim unselectable As New List(Of String)()
            Dim index As Integer = 0
            For Each row As DataRowView In New DataView(users, "PARENT_ID IS NULL OR PARENT_ID = ''", Nothing, DataViewRowState.CurrentRows)
                Dim taken As Boolean = User.GetUserByUserName(If(TryCast(row("USER_NAME"), String), String.Empty).Trim()) IsNot Nothing
                row("IMPORT_WARNING") = If(taken, "The user name is already taken.", String.Empty)
                If taken Then unselectable.Add(index.ToString())
                index += 1
            Next
            Me.V1Users = users
            Me.HiddenFieldUnselectable.Value = String.Join(":", unselectable)
        End Sub
    End Class
End Namespace
