' Stand-in for the UI library's spell checker (Telerik.Web.UI.RadSpell) and its ButtonType: the
' spell check provider its markup names is an outside service that can't be had, so the control
' keeps its settings and draws nothing.
Namespace Telerik.Web.UI
    Public Enum ButtonType
        PushButton
        LinkButton
        ImageButton
    End Enum

    Public Class RadSpell
        Inherits SkinnedControl

        Public Property SpellCheckProviderTypeName As String
        Public Property ButtonType As ButtonType

        Protected Overrides Sub Render(writer As System.Web.UI.HtmlTextWriter)
        End Sub
    End Class
End Namespace
