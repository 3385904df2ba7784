Imports System.Web.UI.HtmlControls

Namespace Web.Base
    ''' <summary>
    ''' Code-behind of the form viewer's label (~/Interface/Base/UserControls/DynamicForms/FormViewer/Label.ascx):
    ''' the item's label with its description (HTML) beside it.
    ''' </summary>
    Public Class Label1
        Inherits FormViewerItem

        Protected WithEvents CheckBoxSelected As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents TDSelected As HtmlTableCell
        Protected WithEvents LabelTextBox As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TDLabel As HtmlTableCell
        Protected WithEvents Label1 As TCAdmin.SDK.Web.UI.Label

        Public Overrides Sub LoadItem()
            Me.LabelTextBox.Text = Me.Item.Label
            Me.Label1.Text = Me.Item.Description
        End Sub
    End Class
End Namespace
