Imports TCAdmin.GameHosting.SDK.Objects
Imports TCAdmin.GameHosting.SDK.Resources.Objects

Namespace Web.GameHosting
    ''' <summary>
    ''' Code-behind of the form of a mod's add/replace line (~/Interface/GameHosting/UserControls/EditModAddLine.ascx),
    ''' the edit form of the mod form's Add/Replace Lines grid: it shows the line of its grid row (none:
    ''' a new line of the mod of ?modid=), with where the new line goes; Apply saves it with the mod
    ''' and Delete deletes it.
    ''' </summary>
    Public Class EditModAddLine
        Inherits EditModLine(Of ModAddLine)

        Protected WithEvents LabelPosition As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents DropDownListPosition As TCAdmin.SDK.Web.UI.DropDownList
        Protected WithEvents LabelAddLine As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxAddLine As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents CheckBoxSkipIfExists As TCAdmin.SDK.Web.UI.CheckBox

        Protected Overrides Sub ShowItem(line As ModAddLine)
            MyBase.ShowItem(line)
            Me.DropDownListPosition.SelectedValue = CInt(line.Position).ToString()
            Me.TextBoxAddLine.Text = line.NewLine
            Me.CheckBoxSkipIfExists.Checked = line.SkipIfExists
        End Sub

        Protected Overrides Sub SaveItem(line As ModAddLine)
            line.Position = CType(CInt(Me.DropDownListPosition.SelectedValue), AddLineType)
            line.NewLine = Me.TextBoxAddLine.Text
            line.SkipIfExists = Me.CheckBoxSkipIfExists.Checked
            MyBase.SaveItem(line)
        End Sub
    End Class
End Namespace
