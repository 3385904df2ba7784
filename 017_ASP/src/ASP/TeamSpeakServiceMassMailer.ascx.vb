' Builds a single table row for choosing TeamSpeak servers: a top-aligned name cell with a label,
' and a value cell with a list box that allows several selections. FrameworkInitialize sets the
' string resource pointer and then builds the row through __BuildControlTree. Each builder stores
' its control in the inherited field of the same name so other code can fill or hide it. The
' control renders only a <tr>, so its output is valid only inside a table supplied by the hosting
' markup.
Option Strict On

Namespace ASP
    <System.Runtime.CompilerServices.CompilerGlobalScope()>
    Public Class interface_gamehosting_usercontrols_teamspeakservicemassmailer_ascx
        Inherits Global.Web.GameHosting.TeamSpeakServiceMassMailer

        ''' <summary>
        ''' Shared by all instances: the first constructor reads the string resource and sets this
        ''' flag, so later instances skip the read.
        ''' </summary>
        Private Shared __initialized As Boolean
        Private Shared __stringResource As Object

        <System.Diagnostics.DebuggerNonUserCode()>
        Public Sub New()
            Me.AppRelativeVirtualPath = "~/Interface/GameHosting/UserControls/TeamSpeakServiceMassMailer.ascx"
            If Not __initialized Then
                __stringResource = Me.ReadStringResource()
                __initialized = True
            End If
        End Sub

        Protected ReadOnly Property Profile As System.Web.Profile.DefaultProfile
            Get
                Return CType(Me.Context.Profile, System.Web.Profile.DefaultProfile)
            End Get
        End Property

        ''' <summary>
        ''' Returning False turns off automatic wiring of handlers by method name, so any handler
        ''' must be attached explicitly.
        ''' </summary>
        Protected Overrides ReadOnly Property SupportAutoEvents As Boolean
            Get
                Return False
            End Get
        End Property

        Protected ReadOnly Property ApplicationInstance As global_asax
            Get
                Return CType(Me.Context.ApplicationInstance, global_asax)
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLabelTeamSpeakServers() As TCAdmin.SDK.Web.UI.Label
            Dim label As New TCAdmin.SDK.Web.UI.Label()
            LabelTeamSpeakServers = label
            label.SkinID = "Label"
            label.ApplyStyleSheetSkin(Me.Page)
            label.ID = "LabelTeamSpeakServers"
            label.EnableViewState = False
            label.Text = "Servers:"
            Return label
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control3() As System.Web.UI.HtmlControls.HtmlTableCell
            Dim cell As New System.Web.UI.HtmlControls.HtmlTableCell("td")
            CType(cell, System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldName")
            cell.VAlign = "top"
            Dim label As TCAdmin.SDK.Web.UI.Label = __BuildControlLabelTeamSpeakServers()
            Dim parser As System.Web.UI.IParserAccessor = cell
            parser.AddParsedSubObject(label)
            Return cell
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlListBoxTeamSpeakServers() As TCAdmin.SDK.Web.UI.ListBox
            Dim listBox As New TCAdmin.SDK.Web.UI.ListBox()
            ListBoxTeamSpeakServers = listBox
            listBox.ApplyStyleSheetSkin(Me.Page)
            CType(listBox, System.Web.UI.IAttributeAccessor).SetAttribute("style", "min-width:300px")
            listBox.ID = "ListBoxTeamSpeakServers"
            listBox.SelectionMode = System.Web.UI.WebControls.ListSelectionMode.Multiple
            listBox.Rows = 8
            Return listBox
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control4() As System.Web.UI.HtmlControls.HtmlTableCell
            Dim cell As New System.Web.UI.HtmlControls.HtmlTableCell("td")
            CType(cell, System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldValue")
            Dim listBox As TCAdmin.SDK.Web.UI.ListBox
            Dim parser As System.Web.UI.IParserAccessor = cell
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        "))
            listBox = __BuildControlListBoxTeamSpeakServers()
            parser.AddParsedSubObject(listBox)
            Return cell
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control2(__ctrl As System.Web.UI.HtmlControls.HtmlTableCellCollection)
            Dim nameCell As System.Web.UI.HtmlControls.HtmlTableCell = __BuildControl__control3()
            __ctrl.Add(nameCell)
            Dim valueCell As System.Web.UI.HtmlControls.HtmlTableCell = __BuildControl__control4()
            __ctrl.Add(valueCell)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlTRTeamSpeakServers() As System.Web.UI.HtmlControls.HtmlTableRow
            Dim row As New System.Web.UI.HtmlControls.HtmlTableRow()
            TRTeamSpeakServers = row
            row.ID = "TRTeamSpeakServers"
            __BuildControl__control2(row.Cells)
            Return row
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControlTree(__ctrl As interface_gamehosting_usercontrols_teamspeakservicemassmailer_ascx)
            Dim row As System.Web.UI.HtmlControls.HtmlTableRow = __BuildControlTRTeamSpeakServers()
            Dim parser As System.Web.UI.IParserAccessor = __ctrl
            parser.AddParsedSubObject(row)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Protected Overrides Sub FrameworkInitialize()
            MyBase.FrameworkInitialize()
            Me.SetStringResourcePointer(__stringResource, 0)
            __BuildControlTree(Me)
        End Sub
    End Class
End Namespace
