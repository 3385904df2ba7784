Imports System.Web.UI

Namespace Web.Base
    ''' <summary>
    ''' Code-behind of the settings of the recurring action "Backup Configuration"
    ''' (~/Interface/Base/UserControls/ProcessBackupConfig.ascx): the folder of the server and the file
    ''' name the panel's configuration is saved to, and whether the statistics go with it.
    ''' </summary>
    Public Class ProcessBackupConfig
        Inherits ActionSettings

        Protected WithEvents LabelSavePath As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxSavePath As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents LabelSaveFileName As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxSaveFileName As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents CheckBoxIncludeStats As TCAdmin.SDK.Web.UI.CheckBox

        Protected Overrides Function Fields() As Dictionary(Of String, Control)
            Return New Dictionary(Of String, Control) From {{"SavePath", TextBoxSavePath}, {"SaveFileName", TextBoxSaveFileName}, {"IncludeStats", CheckBoxIncludeStats}}
        End Function
    End Class
End Namespace
