''' <summary>
''' Code-behind of ~/Interface/Base/DemoMode.aspx: the notice that a feature is not available in demo
''' mode.
''' </summary>
Public Class DemoMode
    Inherits TCAdmin.SDK.Web.UI.Page

    Protected WithEvents LabelDemoMode As TCAdmin.SDK.Web.UI.Label

    Protected Overrides ReadOnly Property RequiresLogin As Boolean
        Get
            Return False
        End Get
    End Property
End Class
