Imports System.Security.Cryptography
Imports System.Text.RegularExpressions
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls

Namespace Web.Base
    ''' <summary>
    ''' Code-behind of the form viewer's text box (~/Interface/Base/UserControls/DynamicForms/FormViewer/TextBox.ascx):
    ''' a text box with the item's label, its mode, size and length from the item's settings; the
    ''' value is the text (its MD5 hash with "MD5 hash"), and a text holding a denied string or not
    ''' matching the item's regular expression counts as none.
    ''' </summary>
    Public Class TextBox1
        Inherits FormViewerItem

        Protected WithEvents CheckBoxSelected As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents TDSelected As HtmlTableCell
        Protected WithEvents LabelTextBox As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TDLabel As HtmlTableCell
        Protected WithEvents TextBox1 As TCAdmin.SDK.Web.UI.TextBox

        Public Overrides Sub LoadItem()
            ShowLabel(Me.LabelTextBox)
            Me.TextBox1.MaxLength = ToInteger(Me.Item.GetSetting("NumericTextBoxMaxLength"), 255)
            Dim mode As TextBoxMode
            If [Enum].TryParse(Me.Item.GetSetting("DropDownListMode"), mode) Then Me.TextBox1.TextMode = mode
            Me.TextBox1.Rows = ToInteger(Me.Item.GetSetting("NumericTextBoxRows"), 0)
            Me.TextBox1.Wrap = Me.Item.GetSetting("CheckBoxWrap", "True") = "True"
            Dim width As Integer = ToInteger(Me.Item.GetSetting("NumericTextBoxWidth"), 0)
            If width > 0 Then Me.TextBox1.Width = Unit.Pixel(width)
        End Sub

        Public Overrides Property Value As String
            Get
                Dim text As String = Me.TextBox1.Text
                For Each denied As String In Me.Item.GetSetting("TextBoxDenyChars").Split({","c}, StringSplitOptions.RemoveEmptyEntries)
                    If text.Contains(denied.Trim()) AndAlso denied.Trim().Length > 0 Then Return ""
                Next
                Dim pattern As String = Me.Item.GetSetting("TextBoxRegEx")
                If pattern.Length > 0 AndAlso text.Length > 0 AndAlso Not Regex.IsMatch(text, pattern) Then Return ""
                If Me.Item.GetSetting("CheckBoxReturnMd5Hash") = "True" AndAlso text.Length > 0 Then
                    Using md5 As MD5 = MD5.Create()
                        Return String.Concat(md5.ComputeHash(System.Text.Encoding.UTF8.GetBytes(text)).Select(Function(b) b.ToString("x2")))
                    End Using
                End If
                Return text
            End Get
            Set(value As String)
                Me.TextBox1.Text = value
            End Set
        End Property
    End Class
End Namespace
