' Stand-in for the game-hosting SDK's custom command line of a game service
' (TCAdmin.GameHosting.SDK.Objects.ServiceCommandLine): a command line a user builds from the command
' line parameters of the service's game (its custom variables marked so, each put in its parameter
' template) with the values entered; kept in the object store with the service's id.
Imports System.Text.RegularExpressions
Imports TCAdmin.SDK.Objects

Namespace TCAdmin.GameHosting.SDK.Objects
    Public Class ServiceCommandLine
        Inherits ObjectBase

        Public Property ServiceId As Integer
            Get
                Return CInt(If(GetValue("ServiceId"), "0"))
            End Get
            Set(value As Integer)
                SetValue("ServiceId", value)
            End Set
        End Property

        Public Property Description As String
            Get
                Return GetValue("Description")
            End Get
            Set(value As String)
                SetValue("Description", value)
            End Set
        End Property

        ''' <summary>The command line built (ParametersText).</summary>
        Public Property CommandLine As String
            Get
                Return GetValue("CommandLine")
            End Get
            Set(value As String)
                SetValue("CommandLine", value)
            End Set
        End Property

        ''' <summary>The values entered for the parameters, kept as name=value pairs joined by &amp; (each escaped as in an address).</summary>
        Public Property Values As Dictionary(Of String, String)
            Get
                Return If(GetValue("Values"), String.Empty).Split({"&"c}, StringSplitOptions.RemoveEmptyEntries).Select(Function(p) p.Split("="c)).
                    ToDictionary(Function(p) Uri.UnescapeDataString(p(0)), Function(p) Uri.UnescapeDataString(p(1)))
            End Get
            Set(value As Dictionary(Of String, String))
                SetValue("Values", String.Join("&", value.Select(Function(v) Uri.EscapeDataString(v.Key) & "=" & Uri.EscapeDataString(If(v.Value, String.Empty)))))
            End Set
        End Property

        Public Overrides Function GetGridColumns() As List(Of GridColumnInfo)
            Dim columns As List(Of GridColumnInfo) = MyBase.GetGridColumns()
            columns.ForEach(Sub(c) c.Shown = c.Name = "Description" OrElse c.Name = "CommandLine")
            Return columns
        End Function

        ''' <summary>The game's command line parameters (its custom variables marked so), by view order then name.</summary>
        Public Shared Function GetParameters(gameId As Integer) As List(Of CustomVariable)
            Return GetList(Of CustomVariable)().FindAll(Function(v) v.GameId = gameId AndAlso v.CmdLineParameter).
                OrderBy(Function(v) v.CmdLineViewOrder).ThenBy(Function(v) v.Name).ToList()
        End Function

        ''' <summary>The form items that ask for the values of custom variables.</summary>
        Public Shared Function GetFormItems(variables As IEnumerable(Of CustomVariable)) As List(Of DynamicFormItem)
            Return variables.Select(Function(v) New DynamicFormItem With {
                .ItemType = ParseItemType(v.ItemType), .Variable = v.Name, .Label = If(String.IsNullOrEmpty(v.Label), v.Name, v.Label),
                .Description = If(v.Description, String.Empty), .Required = v.Required, .RequiredMessage = If(v.RequiredMessage, String.Empty),
                .ParentVariable = If(v.ParentVariable, String.Empty), .ParentValue = If(v.ParentVariableValue, String.Empty)}).ToList()
        End Function

        Private Shared Function ParseItemType(text As String) As TCAdmin.SDK.Resources.Objects.DynamicFormItemType
            Dim number As Integer
            If Integer.TryParse(text, number) Then Return CType(number, TCAdmin.SDK.Resources.Objects.DynamicFormItemType)
            Dim parsed As TCAdmin.SDK.Resources.Objects.DynamicFormItemType
            Return If([Enum].TryParse(text, parsed), parsed, TCAdmin.SDK.Resources.Objects.DynamicFormItemType.TextBox)
        End Function

        ''' <summary>The custom variables a text names ($[Name] or ![Name]).</summary>
        Public Shared Function GetNamedVariables(gameId As Integer, text As String) As List(Of CustomVariable)
            Dim named As New HashSet(Of String)(Regex.Matches(If(text, String.Empty), "[$!]\[([A-Za-z0-9_.]+)\]").Cast(Of Match)().Select(Function(m) m.Groups(1).Value))
            Return GetList(Of CustomVariable)().FindAll(Function(v) v.GameId = gameId AndAlso named.Contains(v.Name))
        End Function

        ''' <summary>The text with the given values put in for their variables; the other variables stay for the service to fill.</summary>
        Public Shared Function FillIn(text As String, values As IDictionary(Of String, String)) As String
            Return Regex.Replace(If(text, String.Empty), "[$!]\[([A-Za-z0-9_.]+)\]",
                Function(m) If(values.ContainsKey(m.Groups(1).Value), values(m.Groups(1).Value), m.Value))
        End Function

        ''' <summary>The parameters' templates with the values put in, each followed by a space unless it says not to.</summary>
        Public Shared Function ParametersText(gameId As Integer, values As IDictionary(Of String, String)) As String
            Dim text As New System.Text.StringBuilder()
            For Each parameter As CustomVariable In GetParameters(gameId)
                Dim template As String = If(String.IsNullOrEmpty(parameter.CustomCmdLineTemplate), "![" & parameter.Name & "]", parameter.CustomCmdLineTemplate)
                text.Append(FillIn(template, values))
                If Not parameter.DisableSpace Then text.Append(" ")
            Next
            Return text.ToString().Trim()
        End Function
    End Class
End Namespace
