Imports TCAdmin.GameHosting.SDK.Objects
Imports TCAdmin.GameHosting.SDK.Resources.Objects
Imports TCAdmin.SDK.Objects

Namespace Web.GameHosting
    ''' <summary>
    ''' Code-behind of the form of a mod's add/replace line (~/Interface/GameHosting/UserControls/EditModAddLine.ascx),
    ''' the edit form of the mod form's Add/Replace Lines grid: it shows the line of its grid row (none:
    ''' a new line of the mod of ?modid=); Apply saves it with the mod and Delete deletes it.
    ''' </summary>
    Public Class EditModAddLine
        Inherits TCAdmin.SDK.Web.UI.UserControl

        Protected WithEvents LabelOperatingSystem As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents DropDownOperatingSystem As TCAdmin.SDK.Web.UI.DropDownList
        Protected WithEvents LabelEvent As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents DropDownListEvent As TCAdmin.SDK.Web.UI.DropDownList
        Protected WithEvents LabelFile As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxFile As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents LabelPosition As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents DropDownListPosition As TCAdmin.SDK.Web.UI.DropDownList
        Protected WithEvents LabelFindLine As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxFindLine As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents CheckBoxRegEx As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents LabelAddLine As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxAddLine As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents CheckBoxSkipIfExists As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents CheckBoxError As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents ButtonApply As TCAdmin.SDK.Web.UI.Button
        Protected WithEvents ButtonDelete As TCAdmin.SDK.Web.UI.Button
        Protected WithEvents ButtonCancel As TCAdmin.SDK.Web.UI.Button

        ''' <summary>The line of the grid row the form edits; Nothing for a new one.</summary>
        Private ReadOnly Property Line As ModAddLine
            Get
                Return TryCast(DirectCast(Me.NamingContainer, Telerik.Web.UI.GridDataItem).DataItem, ModAddLine)
            End Get
        End Property

        Protected Overrides Sub OnDataBinding(e As EventArgs)
            MyBase.OnDataBinding(e)
            Dim line As ModAddLine = Me.Line
            Me.ButtonDelete.Visible = line IsNot Nothing
            If line Is Nothing Then Return
            Me.DropDownOperatingSystem.SelectedValue = CInt(line.OperatingSystem).ToString()
            Me.DropDownListEvent.SelectedValue = CInt(line.Event).ToString()
            Me.TextBoxFile.Text = line.File
            Me.DropDownListPosition.SelectedValue = CInt(line.Position).ToString()
            Me.TextBoxFindLine.Text = line.FindLine
            Me.CheckBoxRegEx.Checked = line.RegEx
            Me.TextBoxAddLine.Text = line.NewLine
            Me.CheckBoxSkipIfExists.Checked = line.SkipIfExists
            Me.CheckBoxError.Checked = line.ErrorIfFails
        End Sub

        Private Sub ButtonApply_Click(sender As Object, e As EventArgs) Handles ButtonApply.Click
            Dim line As ModAddLine = Me.Line
            If line Is Nothing Then
                Dim gameMod As GameMod = ObjectBase.GetById(Of GameMod)(CInt(Val(Me.Request.QueryString("modid"))))
                If gameMod Is Nothing Then Return
                line = New ModAddLine With {.ModId = gameMod.Id, .GameId = gameMod.GameId}
            End If
            line.OperatingSystem = CType(CInt(Me.DropDownOperatingSystem.SelectedValue), TCAdmin.SDK.Resources.Objects.OperatingSystem)
            line.Event = CType(CInt(Me.DropDownListEvent.SelectedValue), AddLineEvent)
            line.File = Me.TextBoxFile.Text.Trim()
            line.Position = CType(CInt(Me.DropDownListPosition.SelectedValue), AddLineType)
            line.FindLine = Me.TextBoxFindLine.Text
            line.RegEx = Me.CheckBoxRegEx.Checked
            line.NewLine = Me.TextBoxAddLine.Text
            line.SkipIfExists = Me.CheckBoxSkipIfExists.Checked
            line.ErrorIfFails = Me.CheckBoxError.Checked
            line.Save()
        End Sub

        Private Sub ButtonDelete_Click(sender As Object, e As EventArgs) Handles ButtonDelete.Click
            If Me.Line IsNot Nothing Then Me.Line.Delete()
        End Sub
    End Class
End Namespace
