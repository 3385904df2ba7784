Imports System.Web.UI.HtmlControls

Namespace Web.Base
    ''' <summary>
    ''' Code-behind of the form viewer's check box (~/Interface/Base/UserControls/DynamicForms/FormViewer/CheckBox.ascx):
    ''' a check box with the item's text; the value is the item's on value when ticked, else its off
    ''' value.
    ''' </summary>
    Public Class CheckBox1
        Inherits FormViewerItem

        Protected WithEvents CheckBoxSelected As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents TDSelected As HtmlTableCell
        Protected WithEvents LabelCheckBox As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TDLabel As HtmlTableCell
        Protected WithEvents CheckBox1 As TCAdmin.SDK.Web.UI.CheckBox

        Public Overrides Sub LoadItem()
            ShowLabel(Me.LabelCheckBox)
            Me.CheckBox1.Text = Me.Item.GetSetting("TextBoxCheckBoxText")
        End Sub

        Public Overrides Property Value As String
            Get
                Return Me.Item.GetSetting(If(Me.CheckBox1.Checked, "TextBoxOnValue", "TextBoxOffValue"))
            End Get
            Set(value As String)
                Me.CheckBox1.Checked = value = Me.Item.GetSetting("TextBoxOnValue")
            End Set
        End Property
    End Class
End Namespace
