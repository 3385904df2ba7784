' Renders three table rows for configuring a database backup: a save-path label and text box, a
' file-name label and text box, and a statistics checkbox beneath an empty name cell. The control
' emits only tr and td markup with no enclosing table, so the host must place it inside a table
' element for the rows to lay out. FrameworkInitialize runs the base initialization and then
' __BuildControlTree. That method interleaves literal cell markup with each builder's control.
' Every builder stores its control in an inherited field, so base-class code can read the entered
' path, the file name and the checkbox state.
Imports System.Web.UI

Namespace ASP
    <System.Runtime.CompilerServices.CompilerGlobalScope()>
    Public Class interface_base_usercontrols_processbackupconfig_ascx
        Inherits Web.Base.ProcessBackupConfig

        Private Shared __initialized As Boolean

        <DebuggerNonUserCode()>
        Public Sub New()
            Me.AppRelativeVirtualPath = "~/Interface/Base/UserControls/ProcessBackupConfig.ascx"
            If Not __initialized Then
                __initialized = True
            End If
        End Sub

        Protected ReadOnly Property Profile() As Global.System.Web.Profile.DefaultProfile
            Get
                Return CType(Me.Context.Profile, System.Web.Profile.DefaultProfile)
            End Get
        End Property

        Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
            Get
                Return False
            End Get
        End Property

        Protected ReadOnly Property ApplicationInstance() As Global.ASP.global_asax
            Get
                Return CType(Me.Context.ApplicationInstance, Global.ASP.global_asax)
            End Get
        End Property

        <DebuggerNonUserCode()>
        Private Function __BuildControlLabelSavePath() As Global.TCAdmin.SDK.Web.UI.Label
            Dim pathLabel As Global.TCAdmin.SDK.Web.UI.Label = New Global.TCAdmin.SDK.Web.UI.Label()
            LabelSavePath = pathLabel
            ' SkinID is set before ApplyStyleSheetSkin because the skin lookup uses it; reversing
            ' the two would apply the label type's default skin instead.
            CType(pathLabel, WebControls.WebControl).SkinID = "Label"
            CType(pathLabel, Control).ApplyStyleSheetSkin(Me.Page)
            CType(pathLabel, Control).ID = "LabelSavePath"
            ' With view state off, a text change made during one request does not carry into the
            ' next postback, and the caption below is applied again on every request.
            CType(pathLabel, Control).EnableViewState = False
            ' The caption is set after the skin is applied, so it overrides any Text value the
            ' skin might supply.
            pathLabel.Text = "Save Path:"
            Return pathLabel
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlTextBoxSavePath() As Global.TCAdmin.SDK.Web.UI.TextBox
            Dim pathBox As Global.TCAdmin.SDK.Web.UI.TextBox = New Global.TCAdmin.SDK.Web.UI.TextBox()
            TextBoxSavePath = pathBox
            CType(pathBox, WebControls.WebControl).SkinID = "TextBox"
            CType(pathBox, Control).ApplyStyleSheetSkin(Me.Page)
            CType(pathBox, Control).ID = "TextBoxSavePath"
            ' The tooltip describes what happens when the field is blank, but this control only
            ' collects the entry; interpreting a blank value is left to whatever reads
            ' TextBoxSavePath.
            CType(pathBox, WebControls.WebControl).ToolTip = "Specify the path where the database backup will be saved. Leave blank to save to the TCAdmin Temp folder."
            Return pathBox
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlLabelSaveFileName() As Global.TCAdmin.SDK.Web.UI.Label
            Dim fileNameLabel As Global.TCAdmin.SDK.Web.UI.Label = New Global.TCAdmin.SDK.Web.UI.Label()
            LabelSaveFileName = fileNameLabel
            CType(fileNameLabel, WebControls.WebControl).SkinID = "Label"
            CType(fileNameLabel, Control).ApplyStyleSheetSkin(Me.Page)
            CType(fileNameLabel, Control).ID = "LabelSaveFileName"
            ' View state is disabled here for the same reason as the path label: the fixed caption
            ' is rebuilt on every request.
            CType(fileNameLabel, Control).EnableViewState = False
            fileNameLabel.Text = "Save Filename:"
            Return fileNameLabel
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlTextBoxSaveFileName() As Global.TCAdmin.SDK.Web.UI.TextBox
            Dim fileNameBox As Global.TCAdmin.SDK.Web.UI.TextBox = New Global.TCAdmin.SDK.Web.UI.TextBox()
            TextBoxSaveFileName = fileNameBox
            CType(fileNameBox, WebControls.WebControl).SkinID = "TextBox"
            CType(fileNameBox, Control).ApplyStyleSheetSkin(Me.Page)
            CType(fileNameBox, Control).ID = "TextBoxSaveFileName"
            ' As with the path box, an empty file name is passed through unchanged; any generation
            ' of a date-based name happens outside this control.
            CType(fileNameBox, WebControls.WebControl).ToolTip = "Specify the name of the database backup file. Leave blank to autogenerate based on the current date."
            Return fileNameBox
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlCheckBoxIncludeStats() As Global.TCAdmin.SDK.Web.UI.CheckBox
            Dim statsBox As Global.TCAdmin.SDK.Web.UI.CheckBox = New Global.TCAdmin.SDK.Web.UI.CheckBox()
            CheckBoxIncludeStats = statsBox
            CType(statsBox, WebControls.WebControl).SkinID = "CheckBox"
            CType(statsBox, Control).ApplyStyleSheetSkin(Me.Page)
            CType(statsBox, Control).ID = "CheckBoxIncludeStats"
            ' The caption and tooltip are set after the skin is applied, so they take precedence
            ' over the same properties in the CheckBox skin.
            CType(statsBox, WebControls.CheckBox).Text = "Backup statistical data"
            CType(statsBox, WebControls.WebControl).ToolTip = "Specify if you want to backup statistical data. This will increase the time it takes to create the backup."
            Return statsBox
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControlTree(ByVal __ctrl As interface_base_usercontrols_processbackupconfig_ascx)
            Dim pathLabel As Global.TCAdmin.SDK.Web.UI.Label
            Dim pathBox As Global.TCAdmin.SDK.Web.UI.TextBox
            Dim fileNameLabel As Global.TCAdmin.SDK.Web.UI.Label
            Dim fileNameBox As Global.TCAdmin.SDK.Web.UI.TextBox
            Dim statsBox As Global.TCAdmin.SDK.Web.UI.CheckBox
            Dim parser As IParserAccessor = __ctrl
            ' This opens the first row and its name cell. The path label goes inside the cell, and
            ' the next literal closes it and opens the value cell.
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "<tr>" & vbCrLf & "    <td class=""FieldName"">"))
            pathLabel = __BuildControlLabelSavePath()
            parser.AddParsedSubObject(pathLabel)
            parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "    <td class=""FieldValue"">" & vbCrLf & "        "))
            pathBox = __BuildControlTextBoxSavePath()
            parser.AddParsedSubObject(pathBox)
            ' This closes the path row and opens the file-name row. The cell classes FieldName and
            ' FieldValue repeat so that every row takes the same styling.
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    </td>" & vbCrLf & "</tr>" & vbCrLf & "<tr>" & vbCrLf & "    <td class=""FieldName"">"))
            fileNameLabel = __BuildControlLabelSaveFileName()
            parser.AddParsedSubObject(fileNameLabel)
            parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "    <td class=""FieldValue"">" & vbCrLf & "        "))
            fileNameBox = __BuildControlTextBoxSaveFileName()
            parser.AddParsedSubObject(fileNameBox)
            ' The third row's name cell is left empty, so the checkbox lines up in the value
            ' column under the two text boxes.
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    </td>" & vbCrLf & "</tr>" & vbCrLf & "<tr>" & vbCrLf & "    <td class=""FieldName""></td>" & vbCrLf & "    <td class=""FieldValue"">"))
            statsBox = __BuildControlCheckBoxIncludeStats()
            parser.AddParsedSubObject(statsBox)
            ' This closes the last row; no table element is opened or closed anywhere in this
            ' control.
            parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "</tr>"))
        End Sub

        <DebuggerNonUserCode()>
        Protected Overrides Sub FrameworkInitialize()
            MyBase.FrameworkInitialize()
            __BuildControlTree(Me)
        End Sub
    End Class
End Namespace
