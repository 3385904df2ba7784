' Stand-in for more of the UI library's controls' browser-side event names (the script functions a
' page names for them): kept, as the stand-ins have no browser-side part that raises them.
Namespace Telerik.Web.UI
    Partial Public Class RadListBox
        Public Property OnClientSelectedIndexChanging As String
        Public Property OnClientItemChecked As String
    End Class

    Partial Public Class RadSplitter
        Public Property OnClientLoad As String
    End Class
End Namespace
