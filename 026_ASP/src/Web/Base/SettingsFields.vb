Imports System.Globalization
Imports System.Web.UI
Imports System.Web.UI.WebControls

Namespace Web.Base
    ''' <summary>
    ''' Shows an object's settings in the fields of a form and takes them back, each field keeping
    ''' the property its map names: a check box a yes/no, a list its chosen value, a flags place
    ''' holder its flags, a text box its text (a number box's empty text is 0).
    ''' </summary>
    Public NotInheritable Class SettingsFields
        Private Sub New()
        End Sub

        Public Shared Sub Show(record As Object, fields As Dictionary(Of Control, String))
            For Each field As KeyValuePair(Of Control, String) In fields
                Dim value As Object = record.GetType().GetProperty(field.Value).GetValue(record)
                If TypeOf field.Key Is CheckBox Then
                    DirectCast(field.Key, CheckBox).Checked = CBool(value)
                ElseIf TypeOf field.Key Is TCAdmin.SDK.Web.UI.PlaceHolder Then
                    DirectCast(field.Key, TCAdmin.SDK.Web.UI.PlaceHolder).Flags = CLng(value)
                ElseIf TypeOf field.Key Is ListControl Then
                    Dim list As ListControl = DirectCast(field.Key, ListControl)
                    Dim text As String = Convert.ToString(value, CultureInfo.InvariantCulture)
                    If list.Items.FindByValue(text) IsNot Nothing Then list.SelectedValue = text
                Else
                    DirectCast(field.Key, ITextControl).Text = Convert.ToString(value, CultureInfo.InvariantCulture)
                End If
            Next
        End Sub

        Public Shared Sub Take(record As Object, fields As Dictionary(Of Control, String))
            For Each field As KeyValuePair(Of Control, String) In fields
                Dim setting As Reflection.PropertyInfo = record.GetType().GetProperty(field.Value)
                Dim value As Object
                If TypeOf field.Key Is CheckBox Then
                    value = DirectCast(field.Key, CheckBox).Checked
                ElseIf TypeOf field.Key Is TCAdmin.SDK.Web.UI.PlaceHolder Then
                    value = DirectCast(field.Key, TCAdmin.SDK.Web.UI.PlaceHolder).Flags
                ElseIf TypeOf field.Key Is ListControl Then
                    value = DirectCast(field.Key, ListControl).SelectedValue
                Else
                    Dim text As String = DirectCast(field.Key, ITextControl).Text.Trim()
                    value = If(text.Length = 0 AndAlso setting.PropertyType IsNot GetType(String), "0", text)
                End If
                setting.SetValue(record, Convert.ChangeType(value, setting.PropertyType, CultureInfo.InvariantCulture))
            Next
        End Sub
    End Class
End Namespace
