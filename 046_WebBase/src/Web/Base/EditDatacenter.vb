''' <summary>
''' Code-behind of ~/Interface/Base/EditDatacenter.aspx: the DatacenterDetails1 form edits the datacenter of ?datacenterid=.
''' </summary>
Public Class EditDatacenter
    Inherits TCAdmin.SDK.Web.UI.Page

    Protected WithEvents DatacenterDetails1 As Global.Web.Base.DatacenterDetails
End Class
