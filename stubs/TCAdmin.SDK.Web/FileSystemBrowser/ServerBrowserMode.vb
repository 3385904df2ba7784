' Stand-in for the SDK's choice of what a server file system browser picks
' (TCAdmin.SDK.Web.FileSystemBrowser.ServerBrowserMode): the folder dialog sets 0, the file dialog
' SelectFile.
Namespace TCAdmin.SDK.Web.FileSystemBrowser
    Public Enum ServerBrowserMode
        SelectFolder = 0
        SelectFile = 1
    End Enum
End Namespace
