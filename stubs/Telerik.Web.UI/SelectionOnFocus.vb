' Stand-in for the UI library's choice of what an input box selects when it gets the focus
' (Telerik.Web.UI.SelectionOnFocus), a browser-side setting.
Namespace Telerik.Web.UI
    Public Enum SelectionOnFocus
        None
        CaretToBeginning
        CaretToEnd
        SelectAll
    End Enum
End Namespace
