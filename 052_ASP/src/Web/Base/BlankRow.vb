Namespace Web.Base
    ''' <summary>
    ''' Code-behind of the form viewer's blank row (~/Interface/Base/UserControls/DynamicForms/FormViewer/BlankRow.ascx):
    ''' an empty row between items.
    ''' </summary>
    Public Class BlankRow
        Inherits FormViewerItem
    End Class
End Namespace
