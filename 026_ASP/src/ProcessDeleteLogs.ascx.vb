' Builds a single table row for a form: a caption label, a numeric box for a number of days that
' starts at 30, and a trailing "Days" label. The row contains no table element of its own, so it
' only forms valid markup when the host places it inside a table. No render delegate is set, so
' ASP.NET renders the children in the order __BuildControlTree adds them.
Imports System.Web.UI

Namespace ASP
    <System.Runtime.CompilerServices.CompilerGlobalScope()>
    Public Class interface_base_usercontrols_processdeletelogs_ascx
        Inherits Web.Base.ProcessDeleteLogs

        ''' <summary>
        ''' The first instance loads the string resource for the whole type, and later instances
        ''' reuse it. This tree uses only inline literals, but FrameworkInitialize still sets the
        ''' pointer.
        ''' </summary>
        Private Shared __initialized As Boolean
        Private Shared __stringResource As Object

        <DebuggerNonUserCode()>
        Public Sub New()
            MyBase.New()
            Me.AppRelativeVirtualPath = "~/Interface/Base/UserControls/ProcessDeleteLogs.ascx"
            If Not __initialized Then
                __stringResource = Me.ReadStringResource()
                __initialized = True
            End If
        End Sub

        Protected ReadOnly Property Profile() As System.Web.Profile.DefaultProfile
            Get
                Return CType(Me.Context.Profile, System.Web.Profile.DefaultProfile)
            End Get
        End Property

        ''' <summary>
        ''' Handlers are not bound by name, so any events this control needs must be hooked
        ''' explicitly.
        ''' </summary>
        Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
            Get
                Return False
            End Get
        End Property

        Protected ReadOnly Property ApplicationInstance() As global_asax
            Get
                Return CType(Me.Context.ApplicationInstance, global_asax)
            End Get
        End Property

        <DebuggerNonUserCode()>
        Private Function __BuildControlLabelDeleteLogs() As TCAdmin.SDK.Web.UI.Label
            Dim labelControl As New TCAdmin.SDK.Web.UI.Label()
            Me.LabelDeleteLogs = labelControl
            labelControl.SkinID = "Label"
            labelControl.ApplyStyleSheetSkin(Me.Page)
            labelControl.ID = "LabelDeleteLogs"
            labelControl.EnableViewState = False
            labelControl.Text = "Older Than:"
            Return labelControl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlNumericTextBoxDeleteDays() As TCAdmin.SDK.Web.UI.NumericTextBox
            Dim textBoxControl As New TCAdmin.SDK.Web.UI.NumericTextBox()
            ' The box is held in the base-class field so code there can read the entered day
            ' count.
            Me.NumericTextBoxDeleteDays = textBoxControl
            textBoxControl.SkinID = "NumericTextBoxUInt"
            textBoxControl.ApplyStyleSheetSkin(Me.Page)
            textBoxControl.ID = "NumericTextBoxDeleteDays"
            ' Value is a nullable Double, and setting 30.0 makes the box open with 30 days instead
            ' of being empty.
            textBoxControl.Value = New Nullable(Of Double)(30.0R)
            Return textBoxControl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlLabelDeleteDays() As TCAdmin.SDK.Web.UI.Label
            Dim labelControl As New TCAdmin.SDK.Web.UI.Label()
            Me.LabelDeleteDays = labelControl
            labelControl.SkinID = "Label"
            labelControl.ApplyStyleSheetSkin(Me.Page)
            labelControl.ID = "LabelDeleteDays"
            labelControl.Text = "Days"
            labelControl.EnableViewState = False
            Return labelControl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControlTree(ByVal __ctrl As interface_base_usercontrols_processdeletelogs_ascx)
            Dim labelDeleteLogsControl As TCAdmin.SDK.Web.UI.Label
            Dim textBoxDeleteDaysControl As TCAdmin.SDK.Web.UI.NumericTextBox
            Dim labelDeleteDaysControl As TCAdmin.SDK.Web.UI.Label
            Dim parser As IParserAccessor = __ctrl
            ' The literals open the row and the FieldName cell, then close it and open a no-wrap
            ' value cell. This keeps the number box and the "Days" label on one line, separated by
            ' a non-breaking space.
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "<tr>" & vbCrLf & "    <td class=""FieldName"">"))
            labelDeleteLogsControl = Me.__BuildControlLabelDeleteLogs()
            parser.AddParsedSubObject(labelDeleteLogsControl)
            parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "    <td class=""FieldValue NoWrap"">" & vbCrLf & "        "))
            textBoxDeleteDaysControl = Me.__BuildControlNumericTextBoxDeleteDays()
            parser.AddParsedSubObject(textBoxDeleteDaysControl)
            parser.AddParsedSubObject(New LiteralControl("&nbsp;" & vbCrLf & "        "))
            labelDeleteDaysControl = Me.__BuildControlLabelDeleteDays()
            parser.AddParsedSubObject(labelDeleteDaysControl)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    </td>" & vbCrLf & "</tr>"))
        End Sub

        <DebuggerNonUserCode()>
        Protected Overrides Sub FrameworkInitialize()
            MyBase.FrameworkInitialize()
            ' The pointer is set before the tree is built, keeping the same initialisation order
            ' as other controls of this kind, even though nothing here reads from the resource.
            Me.SetStringResourcePointer(__stringResource, 0)
            Me.__BuildControlTree(Me)
        End Sub
    End Class
End Namespace
