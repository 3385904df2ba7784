Imports System.Web.UI.HtmlControls
Imports TCAdmin.SDK.Objects

Namespace Web.Base
    ''' <summary>
    ''' Code-behind of the server resource monitor home widget
    ''' (~/Interface/Base/UserControls/Widgets/ServerResourceMonitorWidget.ascx): the server to watch
    ''' and which of its processors, memory and drives to show how often, kept with the widget
    ''' (UserWidget). The figures come from the server's own monitoring service, which can't be had
    ''' here: each shown section says that there is no server, or no data from it.
    ''' </summary>
    Public Class ServerResourceMonitorWidget
        Inherits TCAdmin.SDK.Web.Widgets.WidgetBase

        Protected WithEvents XmlHttpPanel1 As TCAdmin.SDK.Web.UI.XmlHttpPanel
        Protected WithEvents GroupBoxGeneralSettings As HtmlGenericControl
        Protected WithEvents LabelSettingsLegend As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents LabelServerId As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents Servers1 As ServerSelection
        Protected WithEvents GroupBoxCpu As HtmlGenericControl
        Protected WithEvents LabelCpuLegend As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TableCpu As HtmlTable
        Protected WithEvents TableCpuSettings As HtmlTable
        Protected WithEvents CheckBoxCpuEnabled As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents CheckBoxCpuOnlyTotal As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents LabelCpuInterval As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents NumericTextBoxCpuInterval As TCAdmin.SDK.Web.UI.NumericTextBox
        Protected WithEvents LabelCpuIntervalSeconds As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents GroupBoxMemory As HtmlGenericControl
        Protected WithEvents LabelMemoryLabel As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TableMemory As HtmlTable
        Protected WithEvents TableMemorySettings As HtmlTable
        Protected WithEvents CheckBoxMemoryEnabled As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents LabelMemoryInterval As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents NumericTextBoxMemoryInterval As TCAdmin.SDK.Web.UI.NumericTextBox
        Protected WithEvents LabelMemoryIntervalSeconds As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents GroupBoxDrives As HtmlGenericControl
        Protected WithEvents LabelDrives As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TableDrives As HtmlTable
        Protected WithEvents TableDrivesSettings As HtmlTable
        Protected WithEvents CheckBoxDrivesEnabled As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents LabelDrivesInterval As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents NumericTextBoxDrivesInterval As TCAdmin.SDK.Web.UI.NumericTextBox
        Protected WithEvents LabelDrivesIntervalSeconds As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents PanelSave As TCAdmin.SDK.Web.UI.Panel
        Protected WithEvents ButtonSave As TCAdmin.SDK.Web.UI.Button

        Private Function Sections() As Tuple(Of String, TCAdmin.SDK.Web.UI.CheckBox, TCAdmin.SDK.Web.UI.NumericTextBox, HtmlTable)()
            Return {Tuple.Create("Cpu", Me.CheckBoxCpuEnabled, Me.NumericTextBoxCpuInterval, Me.TableCpu),
                    Tuple.Create("Memory", Me.CheckBoxMemoryEnabled, Me.NumericTextBoxMemoryInterval, Me.TableMemory),
                    Tuple.Create("Drives", Me.CheckBoxDrivesEnabled, Me.NumericTextBoxDrivesInterval, Me.TableDrives)}
        End Function

        Protected Overrides Sub OnLoad(e As EventArgs)
            MyBase.OnLoad(e)
            ' Once, when the widget is first drawn (also when it was just added on a postback).
            If Me.ViewState("Loaded") IsNot Nothing Then Return
            Me.ViewState("Loaded") = True
            Dim widget As UserWidget = UserWidget.ForWidget(Me)
            Me.Servers1.SelectedValue = widget.GetSetting("ServerId")
            Me.CheckBoxCpuOnlyTotal.Checked = widget.GetSetting("CpuOnlyTotal") = "True"
            For Each section In Sections()
                section.Item2.Checked = widget.GetSetting(section.Item1 & "Enabled") <> "False"
                section.Item3.Text = widget.GetSetting(section.Item1 & "Interval")
            Next
        End Sub

        Protected Overrides Sub OnPreRender(e As EventArgs)
            MyBase.OnPreRender(e)
            Dim id As Integer
            Dim watched As Server = If(Integer.TryParse(Me.Servers1.SelectedValue, id), ObjectBase.GetById(Of Server)(id), Nothing)
            Dim text As String = If(watched Is Nothing, "There are no servers.", "No data from " & watched.Name & ".")
            For Each section In Sections()
                section.Item4.Visible = section.Item2.Checked
                Dim cell As New HtmlTableCell()
                cell.Controls.Add(New System.Web.UI.LiteralControl(Me.Server.HtmlEncode(text)))
                Dim row As New HtmlTableRow()
                row.Cells.Add(cell)
                section.Item4.Rows.Add(row)
            Next
        End Sub

        Private Sub ButtonSave_Click(sender As Object, e As EventArgs) Handles ButtonSave.Click
            Dim widget As UserWidget = UserWidget.ForWidget(Me)
            widget.SetSetting("ServerId", Me.Servers1.SelectedValue)
            widget.SetSetting("CpuOnlyTotal", Me.CheckBoxCpuOnlyTotal.Checked)
            For Each section In Sections()
                widget.SetSetting(section.Item1 & "Enabled", section.Item2.Checked)
                widget.SetSetting(section.Item1 & "Interval", section.Item3.Text)
            Next
            widget.Save()
        End Sub
    End Class
End Namespace
