Namespace Web.Base
    ''' <summary>
    ''' Code-behind of the form viewer's header (~/Interface/Base/UserControls/DynamicForms/FormViewer/Header.ascx):
    ''' the item's label as a header across the form.
    ''' </summary>
    Public Class Header
        Inherits FormViewerItem

        Protected WithEvents LabelHeader As TCAdmin.SDK.Web.UI.Label

        Public Overrides Sub LoadItem()
            ShowLabel(Me.LabelHeader)
        End Sub
    End Class
End Namespace
