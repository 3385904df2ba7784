' Stand-in for the SDK's permission modes of a virtual file system (TCAdmin.SDK.Resources.VirtualFileSystem.PermissionMode):
' basic permissions (read, write, delete) or advanced ones (each file and directory right).
Namespace TCAdmin.SDK.Resources.VirtualFileSystem
    Public Enum PermissionMode
        Basic = 0
        Advanced = 1
    End Enum
End Namespace
