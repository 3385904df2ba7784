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

        ''' <summary>The fields, each keeping the setting its ID names without its kind (TextBoxGameFilesPath: GameFilesPath).</summary>
        Public Shared Function Named(ParamArray fields As Control()) As Dictionary(Of Control, String)
            Return fields.ToDictionary(Function(f) f, Function(f) Text.RegularExpressions.Regex.Replace(f.ID, "^(CheckBox|RadioButton|TextBox|NumericTextBox|DropDownList|ListBox|Servers)", String.Empty))
        End Function

        ''' <summary>
        ''' Shows the settings that a module's tab keeps with a record by name (the record's Setting) in
        ''' the fields the map names: a list of several choices keeps its chosen values split by commas,
        ''' a server picker its server, an affinity its value. An unset one leaves the field as it is.
        ''' </summary>
        Public Shared Sub ShowSettings(record As Object, fields As Dictionary(Of Control, String))
            For Each field As KeyValuePair(Of Control, String) In fields
                Dim value As String = record.Setting(field.Value)
                If value Is Nothing Then Continue For
                If TypeOf field.Key Is CheckBox Then
                    DirectCast(field.Key, CheckBox).Checked = CBool(value)
                ElseIf TypeOf field.Key Is ListBox AndAlso DirectCast(field.Key, ListBox).SelectionMode = ListSelectionMode.Multiple Then
                    For Each item As ListItem In DirectCast(field.Key, ListBox).Items
                        item.Selected = value.Split(","c).Contains(item.Value)
                    Next
                ElseIf TypeOf field.Key Is ListControl Then
                    Dim list As ListControl = DirectCast(field.Key, ListControl)
                    If list.Items.FindByValue(value) IsNot Nothing Then list.SelectedValue = value
                ElseIf TypeOf field.Key Is ServerSelection Then
                    DirectCast(field.Key, ServerSelection).SelectedValue = value
                ElseIf TypeOf field.Key Is ServiceAffinity Then
                    DirectCast(field.Key, ServiceAffinity).Value = value
                Else
                    DirectCast(field.Key, ITextControl).Text = value
                End If
            Next
        End Sub

        ''' <summary>Keeps the fields' values as the record's settings, by the names the map gives (see ShowSettings).</summary>
        Public Shared Sub TakeSettings(record As Object, fields As Dictionary(Of Control, String))
            For Each field As KeyValuePair(Of Control, String) In fields
                Dim value As String
                If TypeOf field.Key Is CheckBox Then
                    value = DirectCast(field.Key, CheckBox).Checked.ToString()
                ElseIf TypeOf field.Key Is ListBox AndAlso DirectCast(field.Key, ListBox).SelectionMode = ListSelectionMode.Multiple Then
                    value = String.Join(",", DirectCast(field.Key, ListBox).Items.Cast(Of ListItem)().Where(Function(i) i.Selected).Select(Function(i) i.Value))
                ElseIf TypeOf field.Key Is ListControl Then
                    value = DirectCast(field.Key, ListControl).SelectedValue
                ElseIf TypeOf field.Key Is ServerSelection Then
                    value = DirectCast(field.Key, ServerSelection).SelectedValue
                ElseIf TypeOf field.Key Is ServiceAffinity Then
                    value = DirectCast(field.Key, ServiceAffinity).Value
                Else
                    value = DirectCast(field.Key, ITextControl).Text.Trim()
                End If
                record.Setting(field.Value) = value
            Next
        End Sub
    End Class
End Namespace
