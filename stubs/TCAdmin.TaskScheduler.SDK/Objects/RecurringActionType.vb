' Stand-in for the task scheduler SDK's list of the kinds of recurring task actions that the modules
' offer (TCAdmin.TaskScheduler.SDK.Objects.RecurringActionType): each kind's name (TabHeader), its key
' (UniqueKeyValue: the module's control that holds the kind's settings) and whether it runs on a
' server. The kinds are those whose settings controls the project's files hold.
Namespace TCAdmin.TaskScheduler.SDK.Objects
    Public Class RecurringActionType
        Private Shared ReadOnly Kinds As New List(Of RecurringActionType) From {
            New RecurringActionType("Backup Configuration", "~/Interface/Base/UserControls/ProcessBackupConfig.ascx", True),
            New RecurringActionType("Compress Files", "~/Interface/Base/UserControls/ProcessCompressConfig.ascx", True),
            New RecurringActionType("Delete Logs", "~/Interface/Base/UserControls/ProcessDeleteLogs.ascx", True),
            New RecurringActionType("FTP Upload", "~/Interface/Base/UserControls/ProcessFtpUploadConfig.ascx", True),
            New RecurringActionType("Sync Billing Info", "~/Interface/GameHosting/UserControls/ProcessSyncBillingInfo.ascx", False),
            New RecurringActionType("Verify Game Accounts", "~/Interface/GameHosting/UserControls/ProcessVerifyGameAccounts.ascx", False),
            New RecurringActionType("Support Tickets Auto Close", "~/Interface/Support/UserControls/ProcessAutoClose.ascx", False)}

        Public Sub New(tabHeader As String, uniqueKeyValue As String, runsOnServer As Boolean)
            Me.TabHeader = tabHeader
            Me.UniqueKeyValue = uniqueKeyValue
            Me.RunsOnServer = runsOnServer
        End Sub

        Public ReadOnly Property TabHeader As String
        Public ReadOnly Property UniqueKeyValue As String
        Public ReadOnly Property RunsOnServer As Boolean

        Public Shared Function GetList() As List(Of RecurringActionType)
            Return New List(Of RecurringActionType)(Kinds)
        End Function
    End Class
End Namespace
