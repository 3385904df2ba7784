Imports System.Data

Namespace Web.GameHosting
    ''' <summary>
    ''' What the imports of version-1 game and voice services share (ImportV1Services1,
    ''' ImportV1TeamSpeakServices1), in three steps: the version-1 database (an Access file or a MySQL
    ''' server); the server to put the services on and the version-1 server they come from; the
    ''' services of that version-1 server to import (with their owner's user name), listed with a
    ''' warning where one can't be imported (those rows can't be selected). The import itself runs
    ''' on the public import page.
    ''' </summary>
    Public MustInherit Class V1ServicesImport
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
        Protected WithEvents LabelV2Server As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents DropDownListV2Server As TCAdmin.SDK.Web.UI.DropDownList
        Protected WithEvents LabelV1Server As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents DropDownListV1Server As TCAdmin.SDK.Web.UI.DropDownList
        Protected WithEvents PlaceHolder2 As TCAdmin.SDK.Web.UI.PlaceHolder
        Protected WithEvents CheckBoxDeleteFromV1 As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents GridV1Services As TCAdmin.SDK.Web.UI.RadGrid
        Protected WithEvents HiddenFieldUnselectable As TCAdmin.SDK.Web.UI.HiddenField
        Protected WithEvents PlaceHolder3 As TCAdmin.SDK.Web.UI.PlaceHolder
        Protected WithEvents Message1 As TCAdmin.SDK.Web.UI.Message
        Protected WithEvents ButtonBack As TCAdmin.SDK.Web.UI.Button
        Protected WithEvents ButtonNext As TCAdmin.SDK.Web.UI.Button
        Protected WithEvents ButtonImport As TCAdmin.SDK.Web.UI.Button
        Protected WithEvents PanelButtons As TCAdmin.SDK.Web.UI.Panel
        Protected WithEvents PanelConfiguration As TCAdmin.SDK.Web.UI.Panel
        Protected WithEvents RadScriptBlock1 As Telerik.Web.UI.RadScriptBlock

        ''' <summary>The version-1 tables of the servers and of their services.</summary>
        Protected MustOverride ReadOnly Property ServersTable As String
        Protected MustOverride ReadOnly Property ServicesTable As String
        ''' <summary>The column of a version-1 service that names its version-1 server.</summary>
        Protected MustOverride ReadOnly Property ServerColumn As String
        ''' <summary>The kind of the public import page (~/Public/KIND.aspx).</summary>
        Protected MustOverride ReadOnly Property ImportKind As String
        ''' <summary>The servers of this version the services may go on.</summary>
        Protected MustOverride Function GetV2Servers() As IEnumerable
        ''' <summary>Why the version-1 service can't be imported on the server, or empty.</summary>
        Protected MustOverride Function GetWarning(row As DataRow, serverId As Integer) As String

        ''' <summary>The step shown: 1, 2 or 3.</summary>
        Private Property CurrentStep As Integer
            Get
                Return CInt(If(Me.ViewState("Step"), 1))
            End Get
            Set(value As Integer)
                Me.ViewState("Step") = value
            End Set
        End Property

        ''' <summary>The version-1 database read in step 1: DBMS, file, MySQL server, user, password and database.</summary>
        Private Property Source As String()
            Get
                Return CType(Me.ViewState("Source"), String())
            End Get
            Set(value As String())
                Me.ViewState("Source") = value
            End Set
        End Property

        ''' <summary>The services of the version-1 server listed in step 3, with USER_NAME and IMPORT_WARNING.</summary>
        Private Property V1Services As DataTable
            Get
                Return CType(Me.ViewState("V1Services"), DataTable)
            End Get
            Set(value As DataTable)
                Me.ViewState("V1Services") = value
            End Set
        End Property

        Private Function ReadTable(table As String) As DataTable
            Dim s As String() = Me.Source
            Return TCAdmin.SDK.Import.V1Database.GetTable(s(0), s(1), s(2), s(3), s(4), s(5), table)
        End Function

        Protected Overrides Sub OnPreRender(e As EventArgs)
            MyBase.OnPreRender(e)
            Dim access As Boolean = Me.DropDownListV1DBMS.SelectedValue = "MSACCESS"
            Dim current As Integer = Me.CurrentStep
            Me.TRMicrosoftAccessInfo.Visible = access
            Me.TRAccess64bit.Visible = access AndAlso Environment.Is64BitProcess
            Me.PlaceHolderMySqlInfo.Visible = Not access
            Me.PlaceHolder1.Visible = current = 1
            Me.PlaceHolder2.Visible = current = 2
            Me.PlaceHolder3.Visible = current = 3
            Me.ButtonNext.Visible = current < 3
            Me.ButtonBack.Visible = current > 1
            Me.ButtonImport.Visible = current = 3
            Me.LabelStepInfo.Text = String.Format("Step {0} of 3: {1}", current, {"select the version 1 database.", "select the servers.", "select the services to import."}(current - 1))
        End Sub

        Private Sub GridV1Services_NeedDataSource(sender As Object, e As EventArgs) Handles GridV1Services.NeedDataSource
            If Me.V1Services IsNot Nothing Then Me.GridV1Services.DataSource = Me.V1Services.DefaultView
        End Sub

        Private Sub ButtonNext_Click(sender As Object, e As EventArgs) Handles ButtonNext.Click
            Try
                If Me.CurrentStep = 1 Then
                    Me.Source = {Me.DropDownListV1DBMS.SelectedValue, Me.TextBoxV1DatabaseFile.Text.Trim(), Me.TextBoxMySqlServer.Text.Trim(),
                                 Me.TextBoxMySqlUser.Text.Trim(), Me.TextBoxMySqlPassword.Text, Me.TextBoxMySqlDatabase.Text.Trim()}
                    Me.DropDownListV1Server.DataSource = ReadTable(Me.ServersTable)
                    Me.DropDownListV1Server.DataBind()
                    Me.DropDownListV2Server.DataSource = GetV2Servers()
                    Me.DropDownListV2Server.DataBind()
                    If Me.DropDownListV2Server.Items.Count = 0 Then
                        Me.Message1.ShowError("There is no server to import the services to.")
                        Return
                    End If
                Else
                    LoadServices()
                End If
            Catch ex As ApplicationException
                Me.Message1.ShowError(ex.Message)
                Return
            End Try
            Me.CurrentStep += 1
        End Sub

        Private Sub ButtonBack_Click(sender As Object, e As EventArgs) Handles ButtonBack.Click
            Me.CurrentStep -= 1
            If Me.CurrentStep < 3 Then Me.V1Services = Nothing
        End Sub

        ''' <summary>Lists the services of the version-1 server chosen, with their owner's user name and warnings.</summary>
        Private Sub LoadServices()
            Dim users As DataTable = ReadTable("USERS")
            Dim services As DataTable = ReadTable(Me.ServicesTable)
            Dim listed As DataTable = services.Clone()
            For Each column As String In (From c In Me.GridV1Services.MasterTableView.Columns.OfType(Of Telerik.Web.UI.GridBoundColumn)() Select c.DataField).Concat({"USER_NAME"})
                If Not listed.Columns.Contains(column) Then listed.Columns.Add(column)
            Next
            For Each row As DataRow In services.Rows
                If Convert.ToString(row(Me.ServerColumn)) <> Me.DropDownListV1Server.SelectedValue Then Continue For
                listed.ImportRow(row)
                Dim owner As DataRow = users.Select().FirstOrDefault(Function(u) Convert.ToString(u("USER_ID")) = Convert.ToString(row("USER_ID")))
                If owner IsNot Nothing Then listed.Rows(listed.Rows.Count - 1)("USER_NAME") = owner("USER_NAME")
            Next
            Me.V1Services = listed
            SetWarnings()
        End Sub

        Private Sub ButtonImport_Click(sender As Object, e As EventArgs) Handles ButtonImport.Click
            Dim keyName As String = Me.GridV1Services.MasterTableView.DataKeyNames(0)
            Dim selected As New HashSet(Of String)(From item In Me.GridV1Services.SelectedItems Select Convert.ToString(item.GetDataKeyValue(keyName)))
            If selected.Count = 0 Then
                Me.Message1.ShowError("Select the services to import.")
                Return
            End If
            Dim job As DataTable = Me.V1Services.Clone()
            For Each row As DataRow In Me.V1Services.Rows
                If selected.Contains(Convert.ToString(row(keyName))) Then job.ImportRow(row)
            Next
            job.ExtendedProperties("ServerId") = CInt(Me.DropDownListV2Server.SelectedValue)
            job.ExtendedProperties("V1ServerId") = Me.DropDownListV1Server.SelectedValue
            job.ExtendedProperties("DeleteFromV1") = Me.CheckBoxDeleteFromV1.Checked
            job.ExtendedProperties("Source") = Me.Source
            Dim answer As String = Global.Web.Base.MonitorJob.Run(Me, Me.ImportKind, job)
            Try
                LoadServices()
            Catch ex As ApplicationException
                answer &= ex.Message
            End Try
            Me.Message1.ShowInformation(answer.Replace(vbLf, "<br/>"))
        End Sub

        ''' <summary>Warns of each service that can't be imported; those rows can't be selected (by their index in the list).</summary>
        Private Sub SetWarnings()
            Dim services As DataTable = Me.V1Services
            Dim serverId As Integer = CInt(Me.DropDownListV2Server.SelectedValue)
            Dim unselectable As New List(Of String)()
            For index As Integer = 0 To services.Rows.Count - 1
                Dim warning As String = GetWarning(services.Rows(index), serverId)
                services.Rows(index)("IMPORT_WARNING") = warning
                If warning.Length > 0 Then unselectable.Add(index.ToString())
            Next
            Me.V1Services = services
            Me.HiddenFieldUnselectable.Value = String.Join(":", unselectable)
        End Sub
    End Class
End Namespace
