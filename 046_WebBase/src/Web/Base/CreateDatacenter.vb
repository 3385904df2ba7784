''' <summary>
''' Code-behind of ~/Interface/Base/CreateDatacenter.aspx: the DatacenterDetails1 form makes a new datacenter.
''' </summary>
Public Class CreateDatacenter
    Inherits TCAdmin.SDK.Web.UI.Page

    Protected WithEvents DatacenterDetails1 As Global.Web.Base.DatacenterDetails

    Protected Overrides Sub OnInit(e As EventArgs)
        MyBase.OnInit(e)
        Me.DatacenterDetails1.NewMode = True
    End Sub
End Class
