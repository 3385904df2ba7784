Imports System.Globalization
Imports System.Text.RegularExpressions
Imports System.Web.UI.WebControls

''' <summary>
''' Code-behind of ~/Interface/Base/PermissionsBuilder.aspx (controls in
''' permissionsbuilder.aspx.designer.vb): builds the text of a RequiredPermissions value. The text is
''' a list of groups "(...)", any one of which is enough; a group lists the permissions
''' "{module,permission,flags[,custom flags]}" that are all needed. Parse shows the source text as
''' groups of PermissionInfo controls; groups and permissions are added and deleted there; Get
''' Source writes the text of what is shown.
''' </summary>
Partial Public Class PermissionsBuilder
    Inherits TCAdmin.SDK.Web.UI.Page

    ''' <summary>One permission of a group: module, permission, flags, custom flags.</summary>
    Private Class Permission
        Public ModuleId As String = TCAdmin.SDK.Objects.Role.BaseModuleId
        Public PermissionId As Integer = -1
        Public Flags As Long
        Public CustomFlags As Long
    End Class

    Protected Overrides Sub OnLoad(e As EventArgs)
        MyBase.OnLoad(e)
        ' Bound once, so that the groups' header with its Add Group button shows.
        If Not Me.IsPostBack Then Bind(New List(Of List(Of Permission))())
    End Sub

    Private Sub ButtonParse_Click(sender As Object, e As EventArgs) Handles ButtonParse.Click
        Dim groups As New List(Of List(Of Permission))()
        For Each group As Match In Regex.Matches(Me.TextBoxSource.Text, "\(([^)]*)\)")
            Dim permissions As New List(Of Permission)()
            For Each item As Match In Regex.Matches(group.Groups(1).Value, "\{([^}]*)\}")
                Dim parts As String() = item.Groups(1).Value.Split(","c)
                Dim permission As New Permission With {.ModuleId = parts(0).Trim().ToLowerInvariant()}
                If parts.Length > 1 Then permission.PermissionId = Integer.Parse(parts(1), CultureInfo.InvariantCulture)
                If parts.Length > 2 Then permission.Flags = Long.Parse(parts(2), CultureInfo.InvariantCulture)
                If parts.Length > 3 Then permission.CustomFlags = Long.Parse(parts(3), CultureInfo.InvariantCulture)
                permissions.Add(permission)
            Next
            groups.Add(permissions)
        Next
        Bind(groups)
    End Sub

    Private Sub ButtonGetSource_Click(sender As Object, e As EventArgs) Handles ButtonGetSource.Click
        Dim source As New Text.StringBuilder()
        For Each group As List(Of Permission) In ReadGroups()
            source.Append("(")
            For Each permission As Permission In group
                source.AppendFormat(CultureInfo.InvariantCulture, "{{{0},{1},{2}", permission.ModuleId, permission.PermissionId, permission.Flags)
                If permission.CustomFlags <> 0 Then source.Append("," & permission.CustomFlags.ToString(CultureInfo.InvariantCulture))
                source.Append("}")
            Next
            source.Append(")")
        Next
        Me.TextBoxUpdatedSource.Text = source.ToString()
    End Sub

    ''' <summary>Wired by the compiled page to the Add Group button of the groups' header.</summary>
    Protected Sub ButtonAddGroup_Click(sender As Object, e As EventArgs)
        Dim groups As List(Of List(Of Permission)) = ReadGroups()
        groups.Add(New List(Of Permission) From {New Permission()})
        Bind(groups)
    End Sub

    Private Sub RepeaterGroups_ItemCreated(sender As Object, e As RepeaterItemEventArgs) Handles RepeaterGroups.ItemCreated
        Dim permissions As Repeater = TryCast(e.Item.FindControl("RepeaterPermissions"), Repeater)
        If permissions Is Nothing Then Return
        AddHandler permissions.ItemDataBound, AddressOf RepeaterPermissions_ItemDataBound
        AddHandler permissions.ItemCommand, AddressOf RepeaterPermissions_ItemCommand
    End Sub

    Private Sub RepeaterGroups_ItemDataBound(sender As Object, e As RepeaterItemEventArgs) Handles RepeaterGroups.ItemDataBound
        Dim permissions As Repeater = TryCast(e.Item.FindControl("RepeaterPermissions"), Repeater)
        If permissions Is Nothing Then Return
        permissions.DataSource = e.Item.DataItem
        permissions.DataBind()
    End Sub

    Private Sub RepeaterPermissions_ItemDataBound(sender As Object, e As RepeaterItemEventArgs)
        Dim info As PermissionInfo = TryCast(e.Item.FindControl("PermissionInfo1"), PermissionInfo)
        Dim permission As Permission = TryCast(e.Item.DataItem, Permission)
        If info Is Nothing OrElse permission Is Nothing Then Return
        info.ModuleId = permission.ModuleId
        info.PermissionId = permission.PermissionId
        info.Flags = permission.Flags
        info.CustomFlags = permission.CustomFlags
    End Sub

    Private Sub RepeaterGroups_ItemCommand(source As Object, e As RepeaterCommandEventArgs) Handles RepeaterGroups.ItemCommand
        Dim groups As List(Of List(Of Permission)) = ReadGroups()
        Select Case e.CommandName
            Case "AddPermission"
                groups(e.Item.ItemIndex).Add(New Permission())
            Case "DeleteGroup"
                groups.RemoveAt(e.Item.ItemIndex)
            Case Else
                Return
        End Select
        Bind(groups)
    End Sub

    Private Sub RepeaterPermissions_ItemCommand(source As Object, e As RepeaterCommandEventArgs)
        If e.CommandName <> "DeletePermission" Then Return
        Dim groupItem As RepeaterItem = CType(CType(source, System.Web.UI.Control).NamingContainer, RepeaterItem)
        Dim groups As List(Of List(Of Permission)) = ReadGroups()
        groups(groupItem.ItemIndex).RemoveAt(e.Item.ItemIndex)
        Bind(groups)
    End Sub

    ''' <summary>The groups as the page shows them.</summary>
    Private Function ReadGroups() As List(Of List(Of Permission))
        Dim groups As New List(Of List(Of Permission))()
        For Each groupItem As RepeaterItem In Me.RepeaterGroups.Items
            Dim permissions As New List(Of Permission)()
            For Each item As RepeaterItem In CType(groupItem.FindControl("RepeaterPermissions"), Repeater).Items
                Dim info As PermissionInfo = CType(item.FindControl("PermissionInfo1"), PermissionInfo)
                permissions.Add(New Permission With {.ModuleId = info.ModuleId, .PermissionId = info.PermissionId, .Flags = info.Flags, .CustomFlags = info.CustomFlags})
            Next
            groups.Add(permissions)
        Next
        Return groups
    End Function

    Private Sub Bind(groups As List(Of List(Of Permission)))
        Me.RepeaterGroups.DataSource = groups
        Me.RepeaterGroups.DataBind()
    End Sub
End Class
