' Stand-in for the SDK's virtual file system permission modes
' (TCAdmin.SDK.Resources.VirtualFileSystem.PermissionMode), listed by the virtual directory editor:
' basic rights (read, write, delete) or advanced ones (each right on files and on directories).
Namespace TCAdmin.SDK.Resources.VirtualFileSystem
    Public Enum PermissionMode
        Basic = 0
        Advanced = 1
    End Enum
End Namespace
