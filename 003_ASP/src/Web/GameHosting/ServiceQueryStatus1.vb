Imports System.Web.UI.WebControls

Namespace Web.GameHosting
    ''' <summary>
    ''' Code-behind of the query status control (~/Interface/GameHosting/UserControls/ServiceQueryStatus.ascx).
    ''' Its compiled class holds no control tree, so this class builds, from the markup, the part it
    ''' shows: with QueryToolMode (the query tool page), the query tool's protocol, address and port
    ''' and its Query button, which queries that game server (TCAdmin.GameHosting.SDK.GameQuery) and
    ''' shows its answer. Otherwise it queries the game service of ?serviceid= at its address and
    ''' query port with its game's protocol, and shows that answer.
    ''' </summary>
    Public Class ServiceQueryStatus1
        Inherits TCAdmin.SDK.Web.UI.UserControl

        Protected WithEvents PanelContainer As TCAdmin.SDK.Web.UI.Panel
        Protected WithEvents PanelQueryTool As TCAdmin.SDK.Web.UI.Panel
        Protected WithEvents DropDownListQueryProtocol As TCAdmin.SDK.Web.UI.DropDownList
        Protected WithEvents TextBoxGameServerIp As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents RequiredFieldValidatorGameServerIp As TCAdmin.SDK.Web.UI.RequiredFieldValidator
        Protected WithEvents NumericTextBoxQueryPort As TCAdmin.SDK.Web.UI.NumericTextBox
        Protected WithEvents ButtonQuery As TCAdmin.SDK.Web.UI.Button
        Protected WithEvents Message1 As TCAdmin.SDK.Web.UI.Message

        ''' <summary>Set by the query tool page: the control queries the server its user names.</summary>
        Public Property QueryToolMode As Boolean

        Protected Overrides Sub OnInit(e As EventArgs)
            MyBase.OnInit(e)
            Me.PanelContainer = New TCAdmin.SDK.Web.UI.Panel With {.ID = "PanelContainer"}
            Me.PanelQueryTool = New TCAdmin.SDK.Web.UI.Panel With {.ID = "PanelQueryTool", .Visible = False}
            Me.DropDownListQueryProtocol = New TCAdmin.SDK.Web.UI.DropDownList With {.ID = "DropDownListQueryProtocol", .ToolTip = "Select the type of query used to get the status of the game server."}
            For Each protocol As String In TCAdmin.GameHosting.SDK.GameQuery.Protocols
                Me.DropDownListQueryProtocol.Items.Add(protocol)
            Next
            Me.TextBoxGameServerIp = New TCAdmin.SDK.Web.UI.TextBox With {.ID = "TextBoxGameServerIp", .ToolTip = "Enter the game server's IP or hostname."}
            Me.RequiredFieldValidatorGameServerIp = New TCAdmin.SDK.Web.UI.RequiredFieldValidator With {.ID = "RequiredFieldValidatorGameServerIp", .ControlToValidate = "TextBoxGameServerIp",
                .Display = ValidatorDisplay.Dynamic, .ErrorMessage = "The game server's IP is required.", .ValidationGroup = "QueryTool"}
            Me.NumericTextBoxQueryPort = New TCAdmin.SDK.Web.UI.NumericTextBox With {.ID = "NumericTextBoxQueryPort", .MinValue = 0, .MaxValue = 65535, .ToolTip = "Enter the game server's query port."}
            Me.NumericTextBoxQueryPort.NumberFormat.DecimalDigits = 0
            Me.ButtonQuery = New TCAdmin.SDK.Web.UI.Button With {.ID = "ButtonQuery", .Text = "Query", .ValidationGroup = "QueryTool"}
            Me.Message1 = New TCAdmin.SDK.Web.UI.Message With {.ID = "Message1"}
            Dim table As New Table With {.CssClass = "FormTable"}
            For Each row As Object() In {New Object() {"Query Protocol:", Me.DropDownListQueryProtocol}, New Object() {"IP or Hostname:", Me.TextBoxGameServerIp, Me.RequiredFieldValidatorGameServerIp},
                                         New Object() {"Query Port:", Me.NumericTextBoxQueryPort}, New Object() {String.Empty, Me.ButtonQuery, Me.Message1}}
                Dim cells As New TableRow()
                cells.Cells.Add(New TableCell With {.CssClass = "FieldName", .Text = CStr(row(0))})
                Dim value As New TableCell With {.CssClass = "FieldValue"}
                For Each control As System.Web.UI.Control In row.Skip(1)
                    value.Controls.Add(control)
                Next
                cells.Cells.Add(value)
                table.Rows.Add(cells)
            Next
            Me.PanelQueryTool.Controls.Add(table)
            Me.PanelContainer.Controls.Add(Me.PanelQueryTool)
            Me.Controls.Add(Me.PanelContainer)
        End Sub

        Protected Overrides Sub OnLoad(e As EventArgs)
            MyBase.OnLoad(e)
            Me.PanelQueryTool.Visible = Me.QueryToolMode
            Dim service As TCAdmin.GameHosting.SDK.Objects.Service = TCAdmin.GameHosting.SDK.Objects.Service.GetSelectedService()
            If Me.QueryToolMode OrElse service Is Nothing Then Return
            Dim port As Integer = If(service.QueryPort <> 0, service.QueryPort, service.GamePort)
            Dim protocol As String = If(service.Game Is Nothing, Nothing, service.Game.QueryProtocol)
            ' The message leaves the hidden query tool's table.
            Me.PanelContainer.Controls.Add(Me.Message1)
            ShowAnswer(TCAdmin.GameHosting.SDK.GameQuery.Query(service.IpAddress, port, protocol))
        End Sub

        Private Sub ShowAnswer(answer As TCAdmin.GameHosting.SDK.GameQueryResult)
            If answer.Responded Then
                Me.Message1.ShowInformation(String.Format("The game server {0}:{1} responded.", answer.Host, answer.Port))
            Else
                Me.Message1.ShowError(String.Format("The game server {0}:{1} did not respond.", answer.Host, answer.Port))
            End If
        End Sub

        Private Sub ButtonQuery_Click(sender As Object, e As EventArgs) Handles ButtonQuery.Click
            Me.Page.Validate("QueryTool")
            If Not Me.Page.IsValid Then Return
            Dim host As String = Me.TextBoxGameServerIp.Text.Trim()
            Dim port As Integer = CInt(If(Me.NumericTextBoxQueryPort.Value, 0))
            ShowAnswer(TCAdmin.GameHosting.SDK.GameQuery.Query(host, port, Me.DropDownListQueryProtocol.SelectedValue))
        End Sub
    End Class
End Namespace
