' Stand-in for the SDK's dynamic form item (TCAdmin.SDK.Objects.DynamicFormItem): one item of a form
' that the form builder makes and the form viewer draws: its type, the variable its value sets, its
' label and description, whether a value is required (and the message when it is missing), the
' parent variable and value it is shown under, and the settings of its kind (by name). A form is
' kept as text (ToXml/FromXml) by the object it belongs to. The entries of a list item are kept in
' one setting, one entry a line (FormatListItems/ParseListItems).
Imports System.Globalization
Imports System.IO
Imports System.Xml
Imports TCAdmin.SDK.Resources.Objects

Namespace TCAdmin.SDK.Objects
    Public Class DynamicFormItem
        Public Property ItemType As DynamicFormItemType
        Public Property Variable As String = ""
        Public Property Label As String = ""
        Public Property Description As String = ""
        Public Property Required As Boolean
        Public Property RequiredMessage As String = ""
        Public Property ParentVariable As String = ""
        ''' <summary>The parent variable's values (one a line) under which the item is shown.</summary>
        Public Property ParentValue As String = ""
        Public ReadOnly Property Settings As New Dictionary(Of String, String)()

        Public Function GetSetting(name As String, Optional defaultValue As String = "") As String
            Dim value As String = Nothing
            Return If(Settings.TryGetValue(name, value), value, defaultValue)
        End Function

        ''' <summary>True when the item sets a variable (the other kinds only show text).</summary>
        Public ReadOnly Property HasValue As Boolean
            Get
                Return ItemType <> DynamicFormItemType.Header AndAlso ItemType <> DynamicFormItemType.Label AndAlso ItemType <> DynamicFormItemType.BlankRow
            End Get
        End Property

        Public Shared Function ToXml(items As IEnumerable(Of DynamicFormItem)) As String
            Dim text As New StringWriter(CultureInfo.InvariantCulture)
            Using writer As XmlWriter = XmlWriter.Create(text, New XmlWriterSettings With {.OmitXmlDeclaration = True})
                writer.WriteStartElement("Form")
                For Each item As DynamicFormItem In items
                    writer.WriteStartElement("Item")
                    writer.WriteAttributeString("Type", item.ItemType.ToString())
                    writer.WriteAttributeString("Variable", item.Variable)
                    writer.WriteAttributeString("Label", item.Label)
                    writer.WriteAttributeString("Description", item.Description)
                    writer.WriteAttributeString("Required", If(item.Required, "1", "0"))
                    writer.WriteAttributeString("RequiredMessage", item.RequiredMessage)
                    writer.WriteAttributeString("ParentVariable", item.ParentVariable)
                    writer.WriteAttributeString("ParentValue", item.ParentValue)
                    For Each setting As KeyValuePair(Of String, String) In item.Settings
                        writer.WriteStartElement("Setting")
                        writer.WriteAttributeString("Name", setting.Key)
                        writer.WriteString(setting.Value)
                        writer.WriteEndElement()
                    Next
                    writer.WriteEndElement()
                Next
                writer.WriteEndElement()
            End Using
            Return text.ToString()
        End Function

        Public Shared Function FromXml(xml As String) As List(Of DynamicFormItem)
            Dim items As New List(Of DynamicFormItem)()
            If String.IsNullOrEmpty(xml) Then Return items
            Dim document As New XmlDocument()
            document.LoadXml(xml)
            For Each node As XmlElement In document.DocumentElement.SelectNodes("Item")
                Dim item As New DynamicFormItem With {
                    .ItemType = CType([Enum].Parse(GetType(DynamicFormItemType), node.GetAttribute("Type")), DynamicFormItemType),
                    .Variable = node.GetAttribute("Variable"), .Label = node.GetAttribute("Label"), .Description = node.GetAttribute("Description"),
                    .Required = node.GetAttribute("Required") = "1", .RequiredMessage = node.GetAttribute("RequiredMessage"),
                    .ParentVariable = node.GetAttribute("ParentVariable"), .ParentValue = node.GetAttribute("ParentValue")}
                For Each setting As XmlElement In node.SelectNodes("Setting")
                    item.Settings(setting.GetAttribute("Name")) = setting.InnerText
                Next
                items.Add(item)
            Next
            Return items
        End Function

        ''' <summary>The variables a template holds (written $[Name] or ![Name]), in order of first use.</summary>
        Public Shared Function GetTemplateVariables(template As String) As List(Of String)
            Return Text.RegularExpressions.Regex.Matches(If(template, ""), "[$!]\[([A-Za-z0-9_.]+)\]").Cast(Of Text.RegularExpressions.Match)().Select(Function(m) m.Groups(1).Value).Distinct().ToList()
        End Function

        ''' <summary>The entries of a list, one a line: value, text, exclusive and selected (1 or 0), comma separated, value and text escaped.</summary>
        Public Shared Function FormatListItems(entries As IEnumerable(Of DynamicFormListItem)) As String
            Return String.Join(vbLf, entries.Select(Function(e) Uri.EscapeDataString(e.Value) & "," & Uri.EscapeDataString(e.Text) & "," & If(e.Exclusive, "1", "0") & "," & If(e.Selected, "1", "0")))
        End Function

        Public Shared Function ParseListItems(text As String) As List(Of DynamicFormListItem)
            Dim entries As New List(Of DynamicFormListItem)()
            For Each line As String In If(text, "").Split({vbCr(0), vbLf(0)}, StringSplitOptions.RemoveEmptyEntries)
                Dim fields As String() = line.Split(","c)
                entries.Add(New DynamicFormListItem With {.Value = Uri.UnescapeDataString(fields(0)),
                    .Text = If(fields.Length > 1, Uri.UnescapeDataString(fields(1)), Uri.UnescapeDataString(fields(0))),
                    .Exclusive = fields.Length > 2 AndAlso fields(2) = "1", .Selected = fields.Length > 3 AndAlso fields(3) = "1"})
            Next
            Return entries
        End Function
    End Class

    ''' <summary>An entry of a list item: its value, the text shown, whether choosing it clears the others, and whether it is chosen at first.</summary>
    Public Class DynamicFormListItem
        Public Property Value As String = ""
        Public Property Text As String = ""
        Public Property Exclusive As Boolean
        Public Property Selected As Boolean
    End Class
End Namespace
