' Stand-in for the UI library's list box (Telerik.Web.UI.RadListBox): a div that renders its
' children (a list a page puts in it, CheckBoxes or not).
Namespace Telerik.Web.UI
    Public Class RadListBox
        Inherits SkinnedControl

        Public Property CheckBoxes As Boolean
        Public Property OnClientSelectedIndexChanged As String
    End Class
End Namespace
