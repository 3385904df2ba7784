' Stand-in for the SDK's permission flags (TCAdmin.SDK.Security.PermissionFlags): the flags of a
' required permission "{module,permission,flags[,custom flags]}", shown as check boxes by the
' permissions builder (the flag values the project's RequiredPermissions use).
Namespace TCAdmin.SDK.Security
    <Flags>
    Public Enum PermissionFlags
        None = 0
        Owner = 4
        Admin = 8
        SubAdmin = 16
        Reseller = 32
        User = 64
    End Enum
End Namespace
