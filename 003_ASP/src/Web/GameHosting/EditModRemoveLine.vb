Imports TCAdmin.GameHosting.SDK.Objects

Namespace Web.GameHosting
    ''' <summary>
    ''' Code-behind of the form of a mod's remove line (~/Interface/GameHosting/UserControls/EditModRemoveLine.ascx),
    ''' the edit form of the mod form's Remove Lines grid: it shows the line of its grid row (none: a
    ''' new line of the mod of ?modid=); Apply saves it with the mod and Delete deletes it.
    ''' </summary>
    Public Class EditModRemoveLine
        Inherits EditModLine(Of ModRemoveLine)
    End Class
End Namespace
