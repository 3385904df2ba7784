Imports System.Web.UI

Namespace Web.Base
    ''' <summary>
    ''' Code-behind of the settings of the recurring action "Compress Files"
    ''' (~/Interface/Base/UserControls/ProcessCompressConfig.ascx): the files (those of the actions before
    ''' it, or the custom files or folder given, whose row shows only then), where the compressed file is
    ''' saved and its name and kind, its password, and whether the files are deleted afterwards.
    ''' </summary>
    Public Class ProcessCompressConfig
        Inherits ActionSettings

        Protected WithEvents LabelUserControls As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents DropDownListSource As TCAdmin.SDK.Web.UI.DropDownList
        Protected WithEvents LabelCustomFiles As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxCustomFiles As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents TRSpecificFiles As System.Web.UI.HtmlControls.HtmlTableRow
        Protected WithEvents LabelSavePath As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxSavePath As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents LabelCompressedFileName As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxCompressedFileName As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents DropDownListCompressionType As TCAdmin.SDK.Web.UI.DropDownList
        Protected WithEvents LabelPassword As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxPassword As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents CheckBoxDeleteOriginalFiles As TCAdmin.SDK.Web.UI.CheckBox

        Protected Overrides Sub OnInit(e As EventArgs)
            MyBase.OnInit(e)
            ' The kinds of compressed file the monitor makes.
            If Me.DropDownListCompressionType.Items.Count = 0 Then Me.DropDownListCompressionType.Items.Add("zip")
        End Sub

        Protected Overrides Sub OnPreRender(e As EventArgs)
            MyBase.OnPreRender(e)
            Me.TRSpecificFiles.Visible = Me.DropDownListSource.SelectedValue = "1"
        End Sub

        Protected Overrides Function Fields() As Dictionary(Of String, Control)
            Return New Dictionary(Of String, Control) From {
                {"Source", DropDownListSource}, {"CustomFiles", TextBoxCustomFiles}, {"SavePath", TextBoxSavePath}, {"CompressedFileName", TextBoxCompressedFileName},
                {"CompressionType", DropDownListCompressionType}, {"Password", TextBoxPassword}, {"DeleteOriginalFiles", CheckBoxDeleteOriginalFiles}}
        End Function
    End Class
End Namespace
