Imports System.Collections.Specialized
Imports System.Web

Namespace Web.Base
    ''' <summary>
    ''' Code-behind of the file manager settings (~/Interface/Base/UserControls/FileManager/FileManagerSettings.ascx):
    ''' which files may be edited, up to what size, the default file name, and whether downloads,
    ''' uploads, compression and decompression are allowed. Its host keeps them as one text
    ''' (Settings, name=value pairs) with the object they belong to.
    ''' </summary>
    Public Class FileManagerSettings
        Inherits TCAdmin.SDK.Web.UI.UserControl

        Protected WithEvents LabelEditableExtensions As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxEditExtensions As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents LabelMaxEditableSize As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents NumericTextBoxMaxEditableSize As TCAdmin.SDK.Web.UI.NumericTextBox
        Protected WithEvents LabelDefaultFileName As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxDefaultFileName As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents CheckBoxEnableDownloads As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents CheckBoxEnableUploads As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents CheckBoxEnableDecompression As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents CheckBoxEnableCompression As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents LabelMaxCompressSize As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents NumericTextBoxMaxCompressSize As TCAdmin.SDK.Web.UI.NumericTextBox
        Protected WithEvents CheckBoxWriteBom As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents PanelFileManagerSettings As TCAdmin.SDK.Web.UI.Panel

        Public Property Settings As String
            Get
                Dim values As NameValueCollection = HttpUtility.ParseQueryString(String.Empty)
                values("EditExtensions") = Me.TextBoxEditExtensions.Text
                values("MaxEditableSize") = Me.NumericTextBoxMaxEditableSize.Text
                values("DefaultFileName") = Me.TextBoxDefaultFileName.Text
                values("MaxCompressSize") = Me.NumericTextBoxMaxCompressSize.Text
                For Each box As TCAdmin.SDK.Web.UI.CheckBox In Me.CheckBoxes
                    values(box.ID) = box.Checked.ToString()
                Next
                Return values.ToString()
            End Get
            Set(value As String)
                Dim values As NameValueCollection = HttpUtility.ParseQueryString(If(value, String.Empty))
                Me.TextBoxEditExtensions.Text = values("EditExtensions")
                Me.NumericTextBoxMaxEditableSize.Text = values("MaxEditableSize")
                Me.TextBoxDefaultFileName.Text = values("DefaultFileName")
                Me.NumericTextBoxMaxCompressSize.Text = values("MaxCompressSize")
                For Each box As TCAdmin.SDK.Web.UI.CheckBox In Me.CheckBoxes
                    box.Checked = values(box.ID) = Boolean.TrueString
                Next
            End Set
        End Property

        Private ReadOnly Property CheckBoxes As TCAdmin.SDK.Web.UI.CheckBox()
            Get
                Return {Me.CheckBoxEnableDownloads, Me.CheckBoxEnableUploads, Me.CheckBoxEnableDecompression, Me.CheckBoxEnableCompression, Me.CheckBoxWriteBom}
            End Get
        End Property
    End Class
End Namespace
