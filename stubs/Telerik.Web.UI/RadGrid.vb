' Stand-in for the UI library's grid (Telerik.Web.UI.RadGrid): a div that renders its children.
Namespace Telerik.Web.UI
    Public Class RadGrid
        Inherits SkinnedControl

        Public Property ImagesPath As String
        Public Property GridLines As System.Web.UI.WebControls.GridLines
        Public Property AllowSorting As Boolean
        Public Property AllowFilteringByColumn As Boolean
        Public Property ShowStatusBar As Boolean
        Public Property ShowFooter As Boolean
    End Class
End Namespace
