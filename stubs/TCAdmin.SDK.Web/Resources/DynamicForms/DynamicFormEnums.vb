' Stand-in for the SDK's settings enums of the dynamic form items
' (TCAdmin.SDK.Web.Resources.DynamicForms.ItemDataSource, ItemFileSystemSourceType,
' ItemFileSourceFormat, NumericType): the form builder's lists that name them by EnumType show
' their members.
Namespace TCAdmin.SDK.Web.Resources.DynamicForms
    ''' <summary>Where a list item's entries come from.</summary>
    Public Enum ItemDataSource
        CustomList
        FileSystem
    End Enum

    Public Enum ItemFileSystemSourceType
        Files
        Directories
    End Enum

    ''' <summary>How a file found for a list is written as an entry's value or text.</summary>
    Public Enum ItemFileSourceFormat
        FileName
        FileNameWithoutExtension
        RelativePath
    End Enum

    Public Enum NumericType
        Number
        Currency
        Percent
    End Enum
End Namespace
