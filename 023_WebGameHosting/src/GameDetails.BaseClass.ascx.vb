Option Strict On
Option Explicit On

Imports System.Web
Imports System.Web.UI.WebControls
Imports Telerik.Web.UI
Imports TCAdmin.GameHosting.SDK
Imports TCAdmin.GameHosting.SDK.Objects
Imports TCAdmin.SDK
Imports TCAdmin.SDK.Misc
Imports TCAdmin.SDK.Objects
Imports TCAdmin.SDK.Web
Imports TCAdmin.SDK.Web.UI
Imports TCAdmin.SDK.Extensions

Partial Public Class GameDetails
    Inherits TCAdmin.SDK.Web.UI.UserControl

#Region "Methods"

#End Region

#Region "Responses"

#End Region

End Class
