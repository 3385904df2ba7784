' Builds a fixed edit form for an IP ban as a two-column HTML table: an IP label with a masked IP
' box, a minutes label with a numeric box, and a centred row of Save, Delete and Cancel buttons.
' FrameworkInitialize runs __BuildControlTree, which calls one builder per control in page order
' and interleaves literal HTML between them. Each builder stores its new control in a field
' inherited from TeamSpeakBanEdit before configuring it, so the base class reaches the same
' instances that are rendered. The buttons carry the command names PerformInsert, Delete and
' Cancel.
#Region "Imports"
Imports System.Web.UI
Imports System.Web.UI.WebControls
#End Region

Namespace ASP
    <System.Runtime.CompilerServices.CompilerGlobalScope()>
    Public Class interface_gamehosting_usercontrols_grid_teamspeakbanedit_ascx
        Inherits Global.Web.GameHosting.TeamSpeakBanEdit

        ''' <summary>
        ''' Shared across all instances, so it is set once per application domain by the first
        ''' constructor call; no shown code reads it anywhere else.
        ''' </summary>
        Private Shared __initialized As Boolean

        <DebuggerNonUserCode()>
        Public Sub New()
            ' Relative URLs and resources inside the control resolve against this
            ' application-relative path.
            Me.AppRelativeVirtualPath = "~/Interface/GameHosting/UserControls/Grid/TeamSpeakBanEdit.ascx"
            If Not __initialized Then
                __initialized = True
            End If
        End Sub

        ''' <summary>
        ''' DirectCast throws InvalidCastException if the context's profile is not a DefaultProfile,
        ''' rather than returning Nothing.
        ''' </summary>
        Protected ReadOnly Property Profile As System.Web.Profile.DefaultProfile
            Get
                Return DirectCast(Me.Context.Profile, System.Web.Profile.DefaultProfile)
            End Get
        End Property

        ''' <summary>
        ''' Returning False stops ASP.NET from wiring handlers such as Page_Load by name, so any
        ''' handlers must be attached explicitly.
        ''' </summary>
        Protected Overrides ReadOnly Property SupportAutoEvents As Boolean
            Get
                Return False
            End Get
        End Property

        ''' <summary>
        ''' Like Profile, this cast fails with an exception if the application instance is of
        ''' another type.
        ''' </summary>
        Protected ReadOnly Property ApplicationInstance As global_asax
            Get
                Return DirectCast(Me.Context.ApplicationInstance, global_asax)
            End Get
        End Property

        <DebuggerNonUserCode()>
        Private Function __BuildControlLabelIpAddress() As TCAdmin.SDK.Web.UI.Label
            Dim ctrl As New TCAdmin.SDK.Web.UI.Label()
            ' The field is assigned before any setup, so the inherited field holds this instance
            ' even though configuration is still under way.
            LabelIpAddress = ctrl
            ctrl.SkinID = "Label"
            ' The skin is applied right after SkinID and before the other properties, so the
            ' values set below override any the skin supplies.
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "LabelIpAddress"
            ' The label text is set again on every request, so storing it in view state would only
            ' enlarge the page.
            ctrl.EnableViewState = False
            ctrl.Text = "IP Address:"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlTextBoxIpAddress() As TCAdmin.SDK.Web.UI.MaskedTextBox
            Dim ctrl As New TCAdmin.SDK.Web.UI.MaskedTextBox()
            TextBoxIpAddress = ctrl
            ctrl.SkinID = "MaskedTextBox"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "TextBoxIpAddress"
            ctrl.Mask = "<0..255>.<0..255>.<0..255>.<0..255>"
            ctrl.DefaultFocus = True
            ctrl.InvalidStyleDuration = 100
            ctrl.Text = "000000000000"
            ctrl.TextWithLiterals = "000.000.000.000"
            ctrl.Width = New Unit(125.0R, UnitType.Pixel)
            ctrl.ToolTip = "The IP you want to ban."
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlLabelBanMinutes() As TCAdmin.SDK.Web.UI.Label
            Dim ctrl As New TCAdmin.SDK.Web.UI.Label()
            LabelBanMinutes = ctrl
            ctrl.SkinID = "Label"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "LabelBanMinutes"
            ctrl.EnableViewState = False
            ctrl.Text = "Ban Minutes:"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlNumericTextBoxIpBanTime() As TCAdmin.SDK.Web.UI.NumericTextBox
            Dim ctrl As New TCAdmin.SDK.Web.UI.NumericTextBox()
            NumericTextBoxIpBanTime = ctrl
            ' Per the tooltip, 0 means a permanent ban and any other value is a ban length in
            ' minutes.
            ctrl.SkinID = "NumericTextBoxUInt"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "NumericTextBoxIpBanTime"
            ctrl.ToolTip = "Enter the number of minutes for a temporary ban. Enter 0 for a permanent ban."
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlButtonSave() As TCAdmin.SDK.Web.UI.Button
            Dim ctrl As New TCAdmin.SDK.Web.UI.Button()
            ButtonSave = ctrl
            ctrl.SkinID = "SaveButton"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "ButtonSave"
            ctrl.Text = "Save"
            ' The command name, not the button text, identifies which action a containing control
            ' performs when this button is clicked.
            ctrl.CommandName = "PerformInsert"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlButtonDelete() As TCAdmin.SDK.Web.UI.Button
            Dim ctrl As New TCAdmin.SDK.Web.UI.Button()
            ButtonDelete = ctrl
            ctrl.SkinID = "DeleteButton"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "ButtonDelete"
            ctrl.Text = "Delete"
            ctrl.CommandName = "Delete"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlButtonCancel() As TCAdmin.SDK.Web.UI.Button
            Dim ctrl As New TCAdmin.SDK.Web.UI.Button()
            ButtonCancel = ctrl
            ctrl.SkinID = "CancelButton"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "ButtonCancel"
            ctrl.Text = "Cancel"
            ctrl.CommandName = "Cancel"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControlTree(__ctrl As interface_gamehosting_usercontrols_grid_teamspeakbanedit_ascx)
            Dim parser As IParserAccessor = __ctrl
            ' AddParsedSubObject appends children in call order, so this sequence of literals and
            ' controls is exactly the rendered markup; moving a call moves the element in the
            ' table.
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "<table class=""Table GridEditItem"" cellpadding=""0"" cellspacing=""0"" border=""0"">" & vbCrLf & "    <tr>" & vbCrLf & "        <td class=""FieldName"">"))
            Dim labelIp As TCAdmin.SDK.Web.UI.Label = __BuildControlLabelIpAddress()
            parser.AddParsedSubObject(labelIp)
            parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "        <td class=""FieldValue"">"))
            Dim textBoxIp As TCAdmin.SDK.Web.UI.MaskedTextBox = __BuildControlTextBoxIpAddress()
            parser.AddParsedSubObject(textBoxIp)
            parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "    </tr>" & vbCrLf & "    <tr>" & vbCrLf & "        <td class=""FieldName"">"))
            Dim labelMinutes As TCAdmin.SDK.Web.UI.Label = __BuildControlLabelBanMinutes()
            parser.AddParsedSubObject(labelMinutes)
            parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "        <td class=""FieldValue"">"))
            Dim banTime As TCAdmin.SDK.Web.UI.NumericTextBox = __BuildControlNumericTextBoxIpBanTime()
            parser.AddParsedSubObject(banTime)
            ' This literal closes the minutes row and opens the single spanning cell that holds
            ' all three buttons.
            parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "    </tr>    " & vbCrLf & "    <tr>" & vbCrLf & "        <td colspan=""2"" class=""Centered"">" & vbCrLf & "            "))
            Dim saveButton As TCAdmin.SDK.Web.UI.Button = __BuildControlButtonSave()
            parser.AddParsedSubObject(saveButton)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
            Dim deleteButton As TCAdmin.SDK.Web.UI.Button = __BuildControlButtonDelete()
            parser.AddParsedSubObject(deleteButton)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
            Dim cancelButton As TCAdmin.SDK.Web.UI.Button = __BuildControlButtonCancel()
            parser.AddParsedSubObject(cancelButton)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        </td>" & vbCrLf & "    </tr>" & vbCrLf & "</table>"))
        End Sub

        <DebuggerNonUserCode()>
        Protected Overrides Sub FrameworkInitialize()
            ' The base initialization runs first, and the tree is built next, so every child
            ' control exists before the Init stage reaches them.
            MyBase.FrameworkInitialize()
            __BuildControlTree(Me)
        End Sub
    End Class
End Namespace
