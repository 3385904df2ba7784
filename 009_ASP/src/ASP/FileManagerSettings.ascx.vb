' Builds a file manager settings form inside a panel: an HTML table whose rows pair a caption
' label with an input for editable extensions, maximum editable size, default file name and
' maximum compressed size, plus checkbox rows for downloads, uploads, extraction, zip compression
' and writing a byte order mark. FrameworkInitialize runs the base initialization and then
' __BuildControlTree, which gets the filled panel from __BuildControlPanelFileManagerSettings.
' That method calls each single-control builder in row order and places literal table markup
' between the controls. Each builder stores its new control in the like-named member, so code
' outside the builders can reach the inputs by name.
Imports System.Web.UI
Imports Telerik.Web.UI

Namespace ASP
<System.Runtime.CompilerServices.CompilerGlobalScope()>
Public Class interface_base_usercontrols_filemanager_filemanagersettings_ascx
    Inherits Web.Base.FileManagerSettings

    ''' <summary>
    ''' Shared across all instances in the application domain; only the constructor reads or writes
    ''' it.
    ''' </summary>
    Private Shared __initialized As Boolean

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Sub New()
        ' Records the control's location under the application root, which relative URLs and theme
        ' resolution for this control are based on.
        Me.AppRelativeVirtualPath = "~/Interface/Base/UserControls/FileManager/FileManagerSettings.ascx"
        ' The flag flips on the first construction only, and the branch does nothing else, so
        ' later instances pass straight through.
        If Not __initialized Then
            __initialized = True
        End If
    End Sub

    ''' <summary>
    ''' CType on a reference throws InvalidCastException if the current profile is not a
    ''' DefaultProfile; a Nothing profile is returned as Nothing.
    ''' </summary>
    Protected ReadOnly Property Profile() As Global.System.Web.Profile.DefaultProfile
        Get
            Return CType(Me.Context.Profile, Global.System.Web.Profile.DefaultProfile)
        End Get
    End Property

    ''' <summary>
    ''' Returning False turns off automatic wiring of handlers by method name such as Page_Load, so
    ''' any lifecycle handler for this control must be attached explicitly.
    ''' </summary>
    Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
        Get
            Return False
        End Get
    End Property

    Protected ReadOnly Property ApplicationInstance() As Global.ASP.global_asax
        Get
            ' Casts the running HttpApplication to the site's global_asax type, throwing if the
            ' application object is of another type.
            Return CType(Me.Context.ApplicationInstance, Global.ASP.global_asax)
        End Get
    End Property

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelEditableExtensions() As TCAdmin.SDK.Web.UI.Label
        ' Each builder follows the same order: create, store in the member, set SkinID, apply the
        ' theme skin, then set ID and other properties; properties set after ApplyStyleSheetSkin
        ' override any value the skin supplied.
        Dim ctrl As New TCAdmin.SDK.Web.UI.Label()
        LabelEditableExtensions = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelEditableExtensions"
        ' The caption is fixed text set on every request, so it is kept out of view state to
        ' shrink the page.
        ctrl.EnableViewState = False
        ctrl.Text = "Editable Extensions:"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTextBoxEditExtensions() As TCAdmin.SDK.Web.UI.TextBox
        Dim ctrl As New TCAdmin.SDK.Web.UI.TextBox()
        TextBoxEditExtensions = ctrl
        ctrl.SkinID = "TextBox"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "TextBoxEditExtensions"
        ' The tooltip only describes the ';' separated format; nothing here parses or checks the
        ' text.
        ctrl.ToolTip = "Enter the extensions that can be edited with the text editor. You can specify more than one extension by separating with ';'. For example *.log;*.txt"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelMaxEditableSize() As TCAdmin.SDK.Web.UI.Label
        Dim ctrl As New TCAdmin.SDK.Web.UI.Label()
        LabelMaxEditableSize = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelMaxEditableSize"
        ctrl.EnableViewState = False
        ctrl.Text = "Max Editable Size:"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControlNumberFormatMaxEditableSize(ByVal settings As NumberFormatSettings)
        ' Called with the numeric box's own NumberFormat object, so this setting changes that
        ' control directly.
        settings.AllowRounding = True
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlNumericTextBoxMaxEditableSize() As TCAdmin.SDK.Web.UI.NumericTextBox
        Dim ctrl As New TCAdmin.SDK.Web.UI.NumericTextBox()
        NumericTextBoxMaxEditableSize = ctrl
        ' A different skin ID from the plain text boxes, so theme styling for this input is chosen
        ' separately.
        ctrl.SkinID = "NumericTextBoxUInt"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "NumericTextBoxMaxEditableSize"
        ' A minimum of 0 keeps negative sizes out; unlike the compressed size box, no maximum is
        ' set here.
        ctrl.MinValue = 0.0R
        ctrl.ToolTip = "The maximum file size in <b>KB</b> that can be edited. Set to 0 to disable editing."
        ' The NumberFormat is configured last, after the skin, so AllowRounding is not replaced by
        ' skin values.
        __BuildControlNumberFormatMaxEditableSize(ctrl.NumberFormat)
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelDefaultFileName() As TCAdmin.SDK.Web.UI.Label
        Dim ctrl As New TCAdmin.SDK.Web.UI.Label()
        LabelDefaultFileName = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelDefaultFileName"
        ctrl.EnableViewState = False
        ctrl.Text = "Default File Name:"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTextBoxDefaultFileName() As TCAdmin.SDK.Web.UI.TextBox
        Dim ctrl As New TCAdmin.SDK.Web.UI.TextBox()
        TextBoxDefaultFileName = ctrl
        ctrl.SkinID = "TextBox"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "TextBoxDefaultFileName"
        ctrl.ToolTip = "The default file name shown when the user clicks on the 'New File' button."
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlCheckBoxEnableDownloads() As TCAdmin.SDK.Web.UI.CheckBox
        Dim ctrl As New TCAdmin.SDK.Web.UI.CheckBox()
        CheckBoxEnableDownloads = ctrl
        ctrl.SkinID = "CheckBox"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "CheckBoxEnableDownloads"
        ctrl.Text = "Enable downloads"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlCheckBoxEnableUploads() As TCAdmin.SDK.Web.UI.CheckBox
        Dim ctrl As New TCAdmin.SDK.Web.UI.CheckBox()
        CheckBoxEnableUploads = ctrl
        ctrl.SkinID = "CheckBox"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "CheckBoxEnableUploads"
        ctrl.Text = "Enable uploads"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlCheckBoxEnableDecompression() As TCAdmin.SDK.Web.UI.CheckBox
        Dim ctrl As New TCAdmin.SDK.Web.UI.CheckBox()
        CheckBoxEnableDecompression = ctrl
        ctrl.SkinID = "CheckBox"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "CheckBoxEnableDecompression"
        ctrl.Text = "Enable extract of compressed files"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlCheckBoxEnableCompression() As TCAdmin.SDK.Web.UI.CheckBox
        Dim ctrl As New TCAdmin.SDK.Web.UI.CheckBox()
        CheckBoxEnableCompression = ctrl
        ctrl.SkinID = "CheckBox"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "CheckBoxEnableCompression"
        ctrl.Text = "Enable zip compression"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelMaxCompressSize() As TCAdmin.SDK.Web.UI.Label
        Dim ctrl As New TCAdmin.SDK.Web.UI.Label()
        LabelMaxCompressSize = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelMaxCompressSize"
        ctrl.EnableViewState = False
        ctrl.Text = "Max Compressed Size:"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlNumericTextBoxMaxCompressSize() As TCAdmin.SDK.Web.UI.NumericTextBox
        Dim ctrl As New TCAdmin.SDK.Web.UI.NumericTextBox()
        NumericTextBoxMaxCompressSize = ctrl
        ' No SkinID is set, so ApplyStyleSheetSkin applies the theme's default skin for this
        ' control type, if one exists.
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "NumericTextBoxMaxCompressSize"
        ' Shows 0 while the box is empty, matching the value that means no limit.
        ctrl.EmptyMessage = "0"
        ctrl.MinValue = 0.0R
        ' The range is 0 to 2088960 KB; an entry such as 3000000 falls outside MaxValue and is
        ' held to the limit by the control.
        ctrl.MaxValue = 2088960.0R
        ' Zero decimal digits makes the box accept whole kilobytes only, for example 512 rather
        ' than 512.5.
        ctrl.NumberFormat.DecimalDigits = 0
        ctrl.ToolTip = "The total allowed size in <b>KB</b> of the files that will be compressed into a single zip file. Set to 0 to have no limit."
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlCheckBoxWriteBom() As TCAdmin.SDK.Web.UI.CheckBox
        Dim ctrl As New TCAdmin.SDK.Web.UI.CheckBox()
        CheckBoxWriteBom = ctrl
        ctrl.SkinID = "CheckBox"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "CheckBoxWriteBom"
        ctrl.Text = "Write text file's byte order mark (BOM)"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPanelFileManagerSettings() As TCAdmin.SDK.Web.UI.Panel
        Dim ctrl As New TCAdmin.SDK.Web.UI.Panel()
        PanelFileManagerSettings = ctrl
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "PanelFileManagerSettings"
        ' AddParsedSubObject adds children in call order, and that order is the render order, so
        ' the table layout is exactly the sequence of calls below.
        Dim parser As IParserAccessor = ctrl
        ' Opens the table, adds a spacing row across both columns and leaves the first caption
        ' cell open for the label that follows.
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    <table border=""0"" cellpadding=""0"" cellspacing=""0"" class=""Table"">" & vbCrLf & "        <tr>" & vbCrLf & "            <td class=""TCAdmin_VerticalSpacer"" colspan=""2"">" & vbCrLf & "            </td>" & vbCrLf & "        </tr>" & vbCrLf & "        <tr>" & vbCrLf & "            <td class=""FieldName"">" & vbCrLf & "                "))
        Dim editExtensionsLabel As TCAdmin.SDK.Web.UI.Label = __BuildControlLabelEditableExtensions()
        parser.AddParsedSubObject(editExtensionsLabel)
        ' Each literal closes the previous cell and opens the next one, so moving a control to
        ' another row means moving the literals around it too, or the table tags stop matching.
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            </td>" & vbCrLf & "            <td class=""FieldValue"">" & vbCrLf & "                "))
        Dim editExtensionsTextBox As TCAdmin.SDK.Web.UI.TextBox = __BuildControlTextBoxEditExtensions()
        parser.AddParsedSubObject(editExtensionsTextBox)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            </td>" & vbCrLf & "        </tr>" & vbCrLf & "        <tr>" & vbCrLf & "            <td class=""FieldName"">" & vbCrLf & "                "))
        Dim maxEditableSizeLabel As TCAdmin.SDK.Web.UI.Label = __BuildControlLabelMaxEditableSize()
        parser.AddParsedSubObject(maxEditableSizeLabel)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            </td>" & vbCrLf & "            <td class=""FieldValue"">" & vbCrLf & "                "))
        Dim maxEditableSizeTextBox As TCAdmin.SDK.Web.UI.NumericTextBox = __BuildControlNumericTextBoxMaxEditableSize()
        parser.AddParsedSubObject(maxEditableSizeTextBox)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            </td>" & vbCrLf & "        </tr>" & vbCrLf & "        <tr>" & vbCrLf & "            <td class=""FieldName"">" & vbCrLf & "                "))
        Dim defaultFileNameLabel As TCAdmin.SDK.Web.UI.Label = __BuildControlLabelDefaultFileName()
        parser.AddParsedSubObject(defaultFileNameLabel)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            </td>" & vbCrLf & "            <td class=""FieldValue"">" & vbCrLf & "                "))
        Dim defaultFileNameTextBox As TCAdmin.SDK.Web.UI.TextBox = __BuildControlTextBoxDefaultFileName()
        parser.AddParsedSubObject(defaultFileNameTextBox)
        ' Checkbox rows leave the caption cell empty and use the checkbox's own text as its
        ' caption.
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            </td>" & vbCrLf & "        </tr>" & vbCrLf & "        <tr>" & vbCrLf & "            <td class=""FieldName"">" & vbCrLf & "            </td>" & vbCrLf & "            <td class=""FieldValue"">" & vbCrLf & "                "))
        Dim enableDownloadsCheckBox As TCAdmin.SDK.Web.UI.CheckBox = __BuildControlCheckBoxEnableDownloads()
        parser.AddParsedSubObject(enableDownloadsCheckBox)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            </td>" & vbCrLf & "        </tr>" & vbCrLf & "        <tr>" & vbCrLf & "            <td class=""FieldName"">" & vbCrLf & "            </td>" & vbCrLf & "            <td class=""FieldValue"">" & vbCrLf & "                "))
        Dim enableUploadsCheckBox As TCAdmin.SDK.Web.UI.CheckBox = __BuildControlCheckBoxEnableUploads()
        parser.AddParsedSubObject(enableUploadsCheckBox)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            </td>" & vbCrLf & "        </tr>" & vbCrLf & "        <tr>" & vbCrLf & "            <td class=""FieldName"">" & vbCrLf & "            </td>" & vbCrLf & "            <td class=""FieldValue"">" & vbCrLf & "                "))
        Dim enableDecompressionCheckBox As TCAdmin.SDK.Web.UI.CheckBox = __BuildControlCheckBoxEnableDecompression()
        parser.AddParsedSubObject(enableDecompressionCheckBox)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            </td>" & vbCrLf & "        </tr>" & vbCrLf & "        <tr>" & vbCrLf & "            <td class=""FieldName"">" & vbCrLf & "            </td>" & vbCrLf & "            <td class=""FieldValue"">" & vbCrLf & "                "))
        Dim enableCompressionCheckBox As TCAdmin.SDK.Web.UI.CheckBox = __BuildControlCheckBoxEnableCompression()
        parser.AddParsedSubObject(enableCompressionCheckBox)
        ' The compressed size row goes back to the label-and-input pattern, with a caption in the
        ' name cell.
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            </td>" & vbCrLf & "        </tr>" & vbCrLf & "        <tr>" & vbCrLf & "            <td class=""FieldName"">" & vbCrLf & "                "))
        Dim maxCompressSizeLabel As TCAdmin.SDK.Web.UI.Label = __BuildControlLabelMaxCompressSize()
        parser.AddParsedSubObject(maxCompressSizeLabel)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            </td>" & vbCrLf & "            <td class=""FieldValue"">" & vbCrLf & "                "))
        Dim maxCompressSizeTextBox As TCAdmin.SDK.Web.UI.NumericTextBox = __BuildControlNumericTextBoxMaxCompressSize()
        parser.AddParsedSubObject(maxCompressSizeTextBox)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            </td>" & vbCrLf & "        </tr>" & vbCrLf & "        <tr>" & vbCrLf & "            <td class=""FieldName"">" & vbCrLf & "            </td>" & vbCrLf & "            <td class=""FieldValue"">" & vbCrLf & "                "))
        Dim writeBomCheckBox As TCAdmin.SDK.Web.UI.CheckBox = __BuildControlCheckBoxWriteBom()
        parser.AddParsedSubObject(writeBomCheckBox)
        ' Ends with a second spacing row and closes the table, balancing the markup opened at the
        ' start.
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            </td>" & vbCrLf & "        </tr>" & vbCrLf & "        <tr>" & vbCrLf & "            <td class=""TCAdmin_VerticalSpacer"" colspan=""2"">" & vbCrLf & "            </td>" & vbCrLf & "        </tr>" & vbCrLf & "    </table>" & vbCrLf))
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControlTree(ByVal ctrl As interface_base_usercontrols_filemanager_filemanagersettings_ascx)
        ' The panel is built with all its children before being attached, so the whole form joins
        ' this control in one step.
        Dim panel As TCAdmin.SDK.Web.UI.Panel = __BuildControlPanelFileManagerSettings()
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(panel)
        ' A trailing line break follows the panel in the rendered output.
        parser.AddParsedSubObject(New LiteralControl(vbCrLf))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub FrameworkInitialize()
        ' Base initialization runs first, so base setup is done before any child controls are
        ' added.
        MyBase.FrameworkInitialize()
        ' Building the tree here means every input and its member exist before Init and Load run,
        ' so later lifecycle code can read and fill them.
        __BuildControlTree(Me)
    End Sub
End Class
End Namespace
