' Stand-in for the SDK's place holder (TCAdmin.SDK.Web.UI.PlaceHolder). Given FlagColumns, it shows
' one check box a flag in a table of that many columns: the members of the enum named by FlagType (or by the parent's Init),
' or, with no FlagType, the sixteen bits 1 to 32768; Flags is the sum of the checked ones. Given
' RequiredPermissions, it shows only to a signed-in user who meets one of its groups "(...)": each
' "{module,permission[,flags[,custom flags]]}" of the group asks that the user be of a type the flags
' name (any type when they name none) and open the module's page of that id (none when 0 or less);
' one of no page and no type ({module,0,0}), or with custom flags (no role here gives them), asks
' for an administrator.
Imports System.Web.UI

Namespace TCAdmin.SDK.Web.UI
    Public Class PlaceHolder
        Inherits System.Web.UI.WebControls.PlaceHolder

        Public Property FlagColumns As Integer
        Private _flagType As String

        ''' <summary>The enum ("type, assembly") whose members the check boxes name; set after this control's Init, it draws them again.</summary>
        Public Property FlagType As String
            Get
                Return _flagType
            End Get
            Set(value As String)
                _flagType = value
                If _flagBoxes.Count > 0 Then MakeFlagBoxes()
            End Set
        End Property
        Public Property RequiredPermissions As String
        ''' <summary>What the flags are for (the stand-in shows it on none of them).</summary>
        Public Property ToolTip As String
        Private ReadOnly _flagBoxes As New Dictionary(Of Long, System.Web.UI.WebControls.CheckBox)()

        Public Property Flags As Long
            Get
                Return _flagBoxes.Where(Function(f) f.Value.Checked).Sum(Function(f) f.Key)
            End Get
            Set(value As Long)
                For Each flag As KeyValuePair(Of Long, System.Web.UI.WebControls.CheckBox) In _flagBoxes
                    flag.Value.Checked = (value And flag.Key) = flag.Key
                Next
            End Set
        End Property

        ''' <summary>The check boxes are made in Init, so that their posted state comes back.</summary>
        Protected Overrides Sub OnInit(e As EventArgs)
            MyBase.OnInit(e)
            If Not String.IsNullOrEmpty(Me.RequiredPermissions) Then Me.Visible = HasRequiredPermissions(TCAdmin.SDK.Web.Session.GetCurrentUser(), Me.RequiredPermissions)
            If Me.FlagColumns <= 0 Then Return
            MakeFlagBoxes()
        End Sub

        Private Sub MakeFlagBoxes()
            Me.Controls.Clear()
            _flagBoxes.Clear()
            Dim names As New List(Of KeyValuePair(Of Long, String))()
            If String.IsNullOrEmpty(Me.FlagType) Then
                For bit As Integer = 0 To 15
                    names.Add(New KeyValuePair(Of Long, String)(1L << bit, (1L << bit).ToString()))
                Next
            Else
                Dim enumType As Type = Type.GetType(Me.FlagType, True)
                For Each name As String In [Enum].GetNames(enumType)
                    Dim value As Long = Convert.ToInt64([Enum].Parse(enumType, name))
                    If value <> 0 Then names.Add(New KeyValuePair(Of Long, String)(value, name))
                Next
            End If
            Me.Controls.Add(New LiteralControl("<table class=""Flags""><tr>"))
            For i As Integer = 0 To names.Count - 1
                If i > 0 AndAlso i Mod Me.FlagColumns = 0 Then Me.Controls.Add(New LiteralControl("</tr><tr>"))
                Dim box As New System.Web.UI.WebControls.CheckBox With {.ID = Me.ID & "_" & names(i).Key, .Text = names(i).Value}
                _flagBoxes(names(i).Key) = box
                Me.Controls.Add(New LiteralControl("<td>"))
                Me.Controls.Add(box)
                Me.Controls.Add(New LiteralControl("</td>"))
            Next
            Me.Controls.Add(New LiteralControl("</tr></table>"))
        End Sub

        Private Shared Function HasRequiredPermissions(user As TCAdmin.SDK.Objects.User, required As String) As Boolean
            If user Is Nothing Then Return False
            ' The flags of the user types, in the order of UserType.
            Dim types As Security.PermissionFlags() = {Security.PermissionFlags.Admin, Security.PermissionFlags.SubAdmin, Security.PermissionFlags.Reseller, Security.PermissionFlags.User}
            Dim typeFlags As Long = types.Aggregate(0L, Function(all, flag) all Or flag)
            For Each group As Text.RegularExpressions.Match In Text.RegularExpressions.Regex.Matches(required, "\(([^)]*)\)")
                Dim met As Boolean = True
                For Each permission As Text.RegularExpressions.Match In Text.RegularExpressions.Regex.Matches(group.Groups(1).Value, "\{([^,}]*),\s*(-?\d+)(?:,\s*(\d+))?(?:,\s*(\d+))?[^}]*\}")
                    Dim flags As Long = CLng("0" & permission.Groups(3).Value) And typeFlags
                    Dim pageId As Integer = CInt(permission.Groups(2).Value)
                    ' No page and no user type ({module,0,0}), or custom flags (which no role here gives): the administrators.
                    If (pageId = 0 AndAlso CLng("0" & permission.Groups(3).Value) = 0) OrElse CLng("0" & permission.Groups(4).Value) <> 0 Then
                        met = met AndAlso user.UserType = TCAdmin.SDK.Objects.UserType.Admin
                        Continue For
                    End If
                    met = met AndAlso (flags = 0 OrElse (flags And types(CInt(user.UserType))) <> 0) AndAlso
                        (pageId <= 0 OrElse TCAdmin.SDK.Objects.Role.CanOpen(user, permission.Groups(1).Value.Trim(), pageId))
                Next
                If met Then Return True
            Next
            Return False
        End Function
    End Class
End Namespace
