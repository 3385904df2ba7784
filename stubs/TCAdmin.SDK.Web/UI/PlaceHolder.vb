' Stand-in for the SDK's place holder (TCAdmin.SDK.Web.UI.PlaceHolder). Given FlagColumns, it shows
' one check box a flag in a table of that many columns: the members of the enum named by FlagType,
' or, with no FlagType, the sixteen bits 1 to 32768; Flags is the sum of the checked ones.
Imports System.Web.UI

Namespace TCAdmin.SDK.Web.UI
    Public Class PlaceHolder
        Inherits System.Web.UI.WebControls.PlaceHolder

        Public Property FlagColumns As Integer
        Public Property FlagType As String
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
            If Me.FlagColumns <= 0 Then Return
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
    End Class
End Namespace
