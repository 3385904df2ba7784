Imports TCAdmin.GameHosting.SDK.Objects
Imports TCAdmin.GameHosting.SDK.Resources.Objects
Imports TCAdmin.SDK.Objects

Namespace Web.GameHosting
    ''' <summary>
    ''' What the forms of a mod's file lines share (EditModAddLine, EditModRemoveLine, the edit forms
    ''' of the mod form's line grids): the operating system, event, file, line to find and its
    ''' options of the line of the grid row, or of a new line of the mod of ?modid=.
    ''' </summary>
    Public MustInherit Class EditModLine(Of T As {ModLine, New})
        Inherits GridEditForm(Of T)

        Protected WithEvents LabelOperatingSystem As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents DropDownOperatingSystem As TCAdmin.SDK.Web.UI.DropDownList
        Protected WithEvents LabelEvent As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents DropDownListEvent As TCAdmin.SDK.Web.UI.DropDownList
        Protected WithEvents LabelFile As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxFile As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents LabelFindLine As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxFindLine As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents CheckBoxRegEx As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents CheckBoxError As TCAdmin.SDK.Web.UI.CheckBox

        Protected Overrides Function NewItem() As T
            Dim gameMod As GameMod = ObjectBase.GetById(Of GameMod)(CInt(Val(Me.Request.QueryString("modid"))))
            Return If(gameMod Is Nothing, Nothing, New T With {.ModId = gameMod.Id, .GameId = gameMod.GameId})
        End Function

        Protected Overrides Sub ShowItem(line As T)
            Me.DropDownOperatingSystem.SelectedValue = CInt(line.OperatingSystem).ToString()
            Me.DropDownListEvent.SelectedValue = CInt(line.Event).ToString()
            Me.TextBoxFile.Text = line.File
            Me.TextBoxFindLine.Text = line.FindLine
            Me.CheckBoxRegEx.Checked = line.RegEx
            Me.CheckBoxError.Checked = line.ErrorIfFails
        End Sub

        Protected Overrides Sub SaveItem(line As T)
            line.OperatingSystem = CType(CInt(Me.DropDownOperatingSystem.SelectedValue), TCAdmin.SDK.Resources.Objects.OperatingSystem)
            line.Event = CType(CInt(Me.DropDownListEvent.SelectedValue), AddLineEvent)
            line.File = Me.TextBoxFile.Text.Trim()
            line.FindLine = Me.TextBoxFindLine.Text
            line.RegEx = Me.CheckBoxRegEx.Checked
            line.ErrorIfFails = Me.CheckBoxError.Checked
            line.Save()
        End Sub
    End Class
End Namespace
