' Stand-in for the SDK's display enums of a user (TCAdmin.SDK.Resources.Objects.UserType, UserStatus,
' BillingStatus): the lists and labels that name them by EnumType show their members. UserType has
' the values of TCAdmin.SDK.Objects.UserType.
Namespace TCAdmin.SDK.Resources.Objects
    Public Enum UserType
        Admin = TCAdmin.SDK.Objects.UserType.Admin
        SubAdmin = TCAdmin.SDK.Objects.UserType.SubAdmin
        Reseller = TCAdmin.SDK.Objects.UserType.Reseller
        User = TCAdmin.SDK.Objects.UserType.User
    End Enum

    Public Enum UserStatus
        Active
        Suspended
    End Enum

    Public Enum BillingStatus
        Active
        Suspended
    End Enum
End Namespace
