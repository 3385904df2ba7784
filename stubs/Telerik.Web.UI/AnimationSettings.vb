' Stand-in for the UI library's animation settings (Telerik.Web.UI.AnimationSettings,
' AnimationType): how a browser-side expand or collapse moves, and for how many milliseconds.
Namespace Telerik.Web.UI
    Public Enum AnimationType
        None
        Linear
        OutQuart
        OutQuint
    End Enum

    Public Class AnimationSettings
        Public Property Type As AnimationType
        Public Property Duration As Integer
    End Class
End Namespace
