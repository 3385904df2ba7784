Imports System.Data
Imports TCAdmin.SDK.Objects

Namespace Monitor.Web.Base
    ''' <summary>
    ''' Code-behind of ~/Public/ImportV1Users.aspx: imports the version-1 users that the import control
    ''' handed over (?job=; a table of version-1 users with the role and owner for them in its
    ''' extended properties) into the user store, main users before their sub users, skipping a user
    ''' whose user name is taken or whose main user was not imported; answers with one line per user.
    ''' </summary>
    Public Class ImportV1Users
        Inherits MonitorPage

        Protected Overrides Sub OnLoad(e As EventArgs)
            MyBase.OnLoad(e)
            Dim users As DataTable = CType(TakeJob("ImportV1Users"), DataTable)
            Dim imported As New Dictionary(Of String, Integer)()
            For Each subUsers As Boolean In {False, True}
                For Each row As DataRow In users.Rows
                    Dim parentId As String = Value(row, "PARENT_ID")
                    If (parentId.Length > 0) <> subUsers Then Continue For
                    Dim userName As String = Value(row, "USER_NAME")
                    If TCAdmin.SDK.Objects.User.GetUserByUserName(userName) IsNot Nothing Then
                        Me.Response.Write(String.Format("Skipped {0}: the user name is already taken." & vbLf, userName))
                    ElseIf subUsers AndAlso Not imported.ContainsKey(parentId) Then
                        Me.Response.Write(String.Format("Skipped {0}: its main user was not imported." & vbLf, userName))
                    Else
                        Dim user As New TCAdmin.SDK.Objects.User With {.UserName = userName, .FirstName = Value(row, "FIRST_NAME"), .LastName = Value(row, "LAST_NAME"),
                            .Email = Value(row, "EMAIL1"), .BillingId = Value(row, "BILLING_ID"), .UserType = UserType.User, .RoleId = CInt(users.ExtendedProperties("RoleId")),
                            .IsSubUser = subUsers, .OwnerId = If(subUsers, imported(parentId), CInt(users.ExtendedProperties("OwnerId")))}
                        Dim password As String = Value(row, "PASSWORD")
                        user.SetPassword(If(password.Length > 0, password, TCAdmin.SDK.Objects.User.NewPassword()))
                        user.Save()
                        imported(Value(row, "USER_ID")) = user.UserId
                        Me.Response.Write(String.Format("Imported {0}." & vbLf, userName))
                    End If
                Next
            Next
        End Sub

        Private Shared Function Value(row As DataRow, column As String) As String
            If Not row.Table.Columns.Contains(column) OrElse row.IsNull(column) Then Return String.Empty
            Return CStr(row(column)).Trim()
        End Function
    End Class
End Namespace
