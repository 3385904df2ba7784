' Stand-in for the UI library's AJAX settings (Telerik.Web.UI.AjaxSetting, AjaxSettingsCollection,
' AjaxUpdatedControl, AjaxUpdatedControlsCollection): which controls a control's requests update.
' Kept as given; the stand-in sends whole-page postbacks, which update every control.
Namespace Telerik.Web.UI
    Public Class AjaxSetting
        Public Property AjaxControlID As String
        Public ReadOnly Property UpdatedControls As New AjaxUpdatedControlsCollection()
    End Class

    Public Class AjaxSettingsCollection
        Inherits List(Of AjaxSetting)
    End Class

    Public Class AjaxUpdatedControl
        Public Property ControlID As String
        Public Property UpdatePanelHeight As System.Web.UI.WebControls.Unit
    End Class

    Public Class AjaxUpdatedControlsCollection
        Inherits List(Of AjaxUpdatedControl)
    End Class
End Namespace
