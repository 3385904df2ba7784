Imports System.Web.UI

Namespace Web.Base
    ''' <summary>
    ''' Code-behind of the settings of the recurring action "Delete Logs"
    ''' (~/Interface/Base/UserControls/ProcessDeleteLogs.ascx): the log files older than so many days are deleted.
    ''' </summary>
    Public Class ProcessDeleteLogs
        Inherits ActionSettings

        Protected WithEvents LabelDeleteLogs As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents NumericTextBoxDeleteDays As TCAdmin.SDK.Web.UI.NumericTextBox
        Protected WithEvents LabelDeleteDays As TCAdmin.SDK.Web.UI.Label

        Protected Overrides Function Fields() As Dictionary(Of String, Control)
            Return New Dictionary(Of String, Control) From {{"DeleteDays", NumericTextBoxDeleteDays}}
        End Function
    End Class
End Namespace
