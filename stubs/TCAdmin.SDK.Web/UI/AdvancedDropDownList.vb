' Stand-in for the SDK's advanced drop-down list (TCAdmin.SDK.Web.UI.AdvancedDropDownList): a
' drop-down list.
Namespace TCAdmin.SDK.Web.UI
    Public Class AdvancedDropDownList
        Inherits System.Web.UI.WebControls.DropDownList

        Public Property Skin As String
        Public Property EnableEmbeddedSkins As Boolean = True
        Public Property MarkFirstMatch As Boolean
        Public Property ItemRequestTimeout As Integer
        Public ReadOnly Property ExpandAnimation As New Telerik.Web.UI.AnimationSettings()
        Public ReadOnly Property CollapseAnimation As New Telerik.Web.UI.AnimationSettings()
    End Class
End Namespace
