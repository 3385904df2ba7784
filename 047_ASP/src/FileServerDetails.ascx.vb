' Builds the visible content of the file-server details control: a panel holding an
' enable-downloads checkbox, a caption label and a path text box, with literal HTML between them
' that closes and opens table rows. The constructor reads the string resource once into shared
' fields. FrameworkInitialize then binds that resource to the instance and builds the tree. That
' order matters because the panel builder draws its leading markup from the resource. Each builder
' stores its new control in the inherited field of the same name before returning, so the base
' class can reach the checkbox, label, text box and panel through those fields.
Namespace ASP
<System.Runtime.CompilerServices.CompilerGlobalScope()>
Partial Class interface_gamehosting_usercontrols_fileserverdetails_ascx
    Inherits Web.GameHosting.FileServerDetails

    ''' <summary>
    ''' Shared by every instance, so ReadStringResource runs only for the first instance constructed
    ''' and later instances reuse the stored resource.
    ''' </summary>
    Private Shared __initialized As Boolean
    Private Shared __stringResource As Object

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Sub New()
        Me.AppRelativeVirtualPath = "~/Interface/GameHosting/UserControls/FileServerDetails.ascx"
        If Not __initialized Then
            __stringResource = Me.ReadStringResource()
            __initialized = True
        End If
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlCheckBoxEnableGameDownload() As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.CheckBox
        __ctrl = New Global.TCAdmin.SDK.Web.UI.CheckBox()
        Me.CheckBoxEnableGameDownload = __ctrl
        __ctrl.SkinID = "CheckBox"
        ' The skin is applied right after SkinID is set, so the ID, ToolTip and Text assigned
        ' below take precedence over any values from the theme's CheckBox skin.
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "CheckBoxEnableGameDownload"
        __ctrl.ToolTip = "Enable game downloads on this server. Compress the files for better performance."
        __ctrl.Text = "Enable game downloads"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelPathToGameFiles() As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Label
        __ctrl = New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelPathToGameFiles = __ctrl
        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelPathToGameFiles"
        ' View state is off because the caption is the fixed text assigned here on every build, so
        ' nothing needs to survive a postback.
        __ctrl.EnableViewState = False
        __ctrl.Text = "Path to Game Files:"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTextBoxPathToGameFiles() As Global.TCAdmin.SDK.Web.UI.TextBox
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.TextBox
        __ctrl = New Global.TCAdmin.SDK.Web.UI.TextBox()
        Me.TextBoxPathToGameFiles = __ctrl
        __ctrl.SkinID = "TextBox"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "TextBoxPathToGameFiles"
        ' "/Games" is only the initial value; posted data or base-class code can replace it later
        ' in the page lifecycle.
        __ctrl.Text = "/Games"
        __ctrl.ToolTip = "Specify the path where the game files are located."
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPanelGameDownloadDetails() As Global.TCAdmin.SDK.Web.UI.Panel
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Panel
        __ctrl = New Global.TCAdmin.SDK.Web.UI.Panel()
        Me.PanelGameDownloadDetails = __ctrl
        __ctrl.SkinID = "Panel"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "PanelGameDownloadDetails"
        Dim checkBox As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim label As Global.TCAdmin.SDK.Web.UI.Label
        Dim textBox As Global.TCAdmin.SDK.Web.UI.TextBox
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        ' The opening markup comes from the shared string resource instead of an inline literal,
        ' so this call only works after FrameworkInitialize has called SetStringResourcePointer.
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(367, 263, True))
        checkBox = Me.__BuildControlCheckBoxEnableGameDownload()
        ' The order of adds is the render order: resource markup, checkbox, row break, label, cell
        ' break, text box, then the closing markup. Moving any AddParsedSubObject call moves that
        ' element in the HTML.
        __parser.AddParsedSubObject(checkBox)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        </td>" & vbCrLf & "    </tr>" & vbCrLf & "    <tr>" & vbCrLf & "        <td class=""FieldName"">"))
        label = Me.__BuildControlLabelPathToGameFiles()
        __parser.AddParsedSubObject(label)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("</td>" & vbCrLf & "        <td class=""FieldValue"">" & vbCrLf & "            "))
        textBox = Me.__BuildControlTextBoxPathToGameFiles()
        __parser.AddParsedSubObject(textBox)
        ' This literal closes the rows and the table opened before the checkbox, so the panel's
        ' markup forms a complete table only when all of its pieces are present.
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        </td>" & vbCrLf & "    </tr>" & vbCrLf & "    <tr>" & vbCrLf & "        <td class=""TCAdmin_VerticalSpacer"" colspan=""2"">" & vbCrLf & "        </td>" & vbCrLf & "    </tr>" & vbCrLf & "</table>" & vbCrLf))
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControlTree(ByVal __ctrl As interface_gamehosting_usercontrols_fileserverdetails_ascx)
        Dim panel As Global.TCAdmin.SDK.Web.UI.Panel = Me.__BuildControlPanelGameDownloadDetails()
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(panel)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize()
        ' This must run before __BuildControlTree, because the panel builder reads markup from the
        ' resource bound here.
        Me.SetStringResourcePointer(__stringResource, 0)
        Me.__BuildControlTree(Me)
    End Sub
End Class
End Namespace
