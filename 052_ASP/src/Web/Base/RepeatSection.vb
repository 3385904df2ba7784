Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls
Imports TCAdmin.SDK.Objects

Namespace Web.Base
    ''' <summary>
    ''' Code-behind of the form viewer's repeat section (~/Interface/Base/UserControls/DynamicForms/FormViewer/RepeatSection.ascx):
    ''' a list of entries, each drawing the section's items (those whose parent variable is the
    ''' section's) in a form viewer of its own; entries are added (up to the maximum), deleted (down
    ''' to the minimum) and moved as the item allows. The value is the repeat template written once an
    ''' entry, its items' variables ($[Name] or ![Name]) and $[ItemIndex] (the start id plus the
    ''' entry's position) replaced, on separate lines when the item says so.
    ''' </summary>
    Public Class RepeatSection
        Inherits FormViewerItem

        Protected WithEvents TDAddNewEnableSelection As HtmlTableCell
        Protected WithEvents LinkButtonAddNew As TCAdmin.SDK.Web.UI.LinkButton
        Protected WithEvents TRAddNew As HtmlTableRow
        Protected WithEvents RepeaterControl As Repeater

        Private _sectionItems As List(Of DynamicFormItem)

        Private Property EntryCount As Integer
            Get
                Return If(CType(Me.ViewState("EntryCount"), Integer?), Math.Max(ToInteger(Me.Item.GetSetting("NumericTextBoxMinitems"), 0), 1))
            End Get
            Set(value As Integer)
                Me.ViewState("EntryCount") = value
            End Set
        End Property

        Private ReadOnly Property Viewers As List(Of FormViewer)
            Get
                Return Me.RepeaterControl.Items.Cast(Of RepeaterItem)().Select(Function(i) DirectCast(i.FindControl("FormViewer1"), FormViewer)).ToList()
            End Get
        End Property

        Public Overrides Sub LoadItem()
            _sectionItems = GetSectionItems(Me.Form, Me.Item)
            Bind(Nothing)
        End Sub

        ''' <summary>Draws the entries again, with these values (one set an entry) when given.</summary>
        Private Sub Bind(values As List(Of Dictionary(Of String, String)))
            Me.RepeaterControl.DataSource = Enumerable.Range(0, Me.EntryCount)
            Me.RepeaterControl.DataBind()
            Dim viewers As List(Of FormViewer) = Me.Viewers
            For i As Integer = 0 To viewers.Count - 1
                viewers(i).EnableSelection = False
                viewers(i).LoadForm(_sectionItems)
                If values IsNot Nothing AndAlso i < values.Count Then viewers(i).SetValues(values(i))
            Next
        End Sub

        Private Function GetEntryValues() As List(Of Dictionary(Of String, String))
            Return Me.Viewers.Select(Function(v) v.GetValues()).ToList()
        End Function

        Public Overrides Property Value As String
            Get
                Dim template As String = Me.Item.GetSetting("TextBoxRepeatTemplate")
                Dim start As Integer = ToInteger(Me.Item.GetSetting("NumericTextBoxStartId"), 0)
                Dim entries As New List(Of String)()
                Dim values As List(Of Dictionary(Of String, String)) = GetEntryValues()
                For i As Integer = 0 To values.Count - 1
                    Dim text As String = template.Replace("$[ItemIndex]", (start + i).ToString())
                    For Each pair As KeyValuePair(Of String, String) In values(i)
                        text = text.Replace("$[" & pair.Key & "]", pair.Value).Replace("![" & pair.Key & "]", pair.Value)
                    Next
                    entries.Add(text)
                Next
                Return String.Join(If(Me.Item.GetSetting("CheckBoxItemsSeparatedByNewLine") = "True", vbLf, ""), entries)
            End Get
            Set(value As String)
            End Set
        End Property

        Private Sub LinkButtonAddNew_Click(sender As Object, e As EventArgs) Handles LinkButtonAddNew.Click
            Dim values As List(Of Dictionary(Of String, String)) = GetEntryValues()
            Me.EntryCount += 1
            Bind(values)
        End Sub

        Protected Sub MoveItem(sender As Object, e As EventArgs)
            Dim button As System.Web.UI.WebControls.LinkButton = DirectCast(sender, System.Web.UI.WebControls.LinkButton)
            Dim index As Integer = DirectCast(button.NamingContainer, RepeaterItem).ItemIndex
            Dim other As Integer = If(button.CommandName = "Up", index - 1, index + 1)
            Dim values As List(Of Dictionary(Of String, String)) = GetEntryValues()
            If other < 0 OrElse other >= values.Count Then Return
            Dim moved As Dictionary(Of String, String) = values(index)
            values(index) = values(other)
            values(other) = moved
            Bind(values)
        End Sub

        Protected Sub DeleteItem(sender As Object, e As EventArgs)
            Dim index As Integer = DirectCast(DirectCast(sender, Control).NamingContainer, RepeaterItem).ItemIndex
            Dim values As List(Of Dictionary(Of String, String)) = GetEntryValues()
            values.RemoveAt(index)
            Me.EntryCount = values.Count
            Bind(values)
        End Sub

        ''' <summary>Each button's text ("[ {0} ]") and whether the item allows it.</summary>
        Protected Sub LinkButtonLoad(sender As Object, e As EventArgs)
            Dim button As System.Web.UI.WebControls.LinkButton = DirectCast(sender, System.Web.UI.WebControls.LinkButton)
            If Me.Item Is Nothing Then Return
            Select Case button.ID
                Case "LinkButtonAddNew"
                    button.Text = String.Format("[ {0} ]", Me.Item.GetSetting("TextBoxNewText", "Add"))
                    Dim max As Integer = ToInteger(Me.Item.GetSetting("NumericTextBoxMaxitems"), 0)
                    button.Visible = Me.Item.GetSetting("CheckBoxAllowNew", "True") = "True" AndAlso (max <= 0 OrElse Me.EntryCount < max)
                Case "LinkButtonDelete"
                    button.Text = String.Format("[ {0} ]", Me.Item.GetSetting("TextBoxDeleteText", "Delete"))
                    button.Visible = Me.Item.GetSetting("CheckBoxAllowDelete", "True") = "True" AndAlso Me.EntryCount > ToInteger(Me.Item.GetSetting("NumericTextBoxMinitems"), 0)
                Case Else
                    button.Visible = Me.Item.GetSetting("CheckBoxAllowSort") = "True"
            End Select
        End Sub
    End Class
End Namespace
