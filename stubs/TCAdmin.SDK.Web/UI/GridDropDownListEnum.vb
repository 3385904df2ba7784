' Stand-in for the SDK's grid column of an enum value (TCAdmin.SDK.Web.UI.GridDropDownListEnum): a
' bound column; DataSourceTypeName names the enum ("type, assembly") its filter would list.
Namespace TCAdmin.SDK.Web.UI
    Public Class GridDropDownListEnum
        Inherits Telerik.Web.UI.GridBoundColumn

        Public Property DataSourceTypeName As String
    End Class
End Namespace
