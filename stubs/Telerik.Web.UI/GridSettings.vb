' Stand-in for the UI library's grid setting groups (Telerik.Web.UI.GridGroupingSettings,
' GridPagerStyle, GridClientSettings and the rest) and their enums: plain holders of the values the
' grid's markup sets. The stand-in grid draws a plain table; of these it uses only
' GridPagerStyle.AlwaysVisible.
Namespace Telerik.Web.UI
    Public Enum GridTableLayout
        Auto
        Fixed
    End Enum

    Public Enum GridGroupLoadMode
        Server
        Client
    End Enum

    Public Enum GridPagerMode
        NextPrev
        NumericPages
        NextPrevAndNumeric
    End Enum

    Public Enum GridPagerPosition
        Bottom
        Top
        TopAndBottom
    End Enum

    Public Enum GridCommandItemDisplay
        None
        Top
        Bottom
        TopAndBottom
    End Enum

    Public Enum GridResetPageIndexAction
        SetPageIndexToFirst
        SetPageIndexToLast
    End Enum

    Public Class GridGroupingSettings
        Public Property CaseSensitive As Boolean = True
        Public Property ShowUnGroupButton As Boolean
    End Class

    Public Class GridPopUpSettings
        Public Property ScrollBars As System.Web.UI.WebControls.ScrollBars
    End Class

    Public Class GridEditFormSettings
        Public ReadOnly Property PopUpSettings As New GridPopUpSettings()
    End Class

    Public Class GridPagerStyle
        Public Property AlwaysVisible As Boolean
        Public Property Mode As GridPagerMode = GridPagerMode.NextPrevAndNumeric
        Public Property Position As GridPagerPosition
    End Class

    Public Class GridAnimationSettings
        Public Property AllowColumnReorderAnimation As Boolean
        Public Property AllowColumnRevertAnimation As Boolean
    End Class

    Public Class GridResizing
        Public Property AllowColumnResize As Boolean
        Public Property EnableRealTimeResize As Boolean
        Public Property ResizeGridOnColumnResize As Boolean
        Public Property ClipCellContentOnResize As Boolean
    End Class

    Public Class GridScrolling
        Public Property AllowScroll As Boolean
        Public Property UseStaticHeaders As Boolean
        Public Property SaveScrollPosition As Boolean
    End Class

    Public Class GridSelecting
        Public Property EnableDragToSelectRows As Boolean
        Public Property AllowRowSelect As Boolean
    End Class

    Public Class GridClientSettings
        Public Enum GridColumnsReorderMethod
            Swap
            Reorder
        End Enum

        Public Property AllowColumnsReorder As Boolean
        Public Property ReorderColumnsOnClient As Boolean
        Public Property ColumnsReorderMethod As GridColumnsReorderMethod
        Public Property AllowGroupExpandCollapse As Boolean
        Public Property AllowDragToGroup As Boolean
        Public ReadOnly Property Animation As New GridAnimationSettings()
        Public ReadOnly Property Resizing As New GridResizing()
        Public ReadOnly Property Scrolling As New GridScrolling()
        Public ReadOnly Property Selecting As New GridSelecting()
        Public ReadOnly Property ClientEvents As New GridClientEvents()
    End Class

    ''' <summary>The names of the browser-side handlers of the grid's events.</summary>
    Public Class GridClientEvents
        Public Property OnGridCreated As String
        Public Property OnRowMouseOver As String
        Public Property OnRowMouseOut As String
        Public Property OnRowSelecting As String
    End Class
End Namespace
