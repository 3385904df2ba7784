Namespace Web.Base
    ''' <summary>
    ''' Code-behind of the server picker (~/Interface/Base/UserControls/ObjectSelection/Servers.ascx):
    ''' a list of the stored servers, bound when first drawn when AutoDataBind is set (else when its
    ''' host binds it); SelectedValue is the chosen ServerId, and a value set before the list is bound is
    ''' chosen once it is, if that server is there; with AddEmptyItem="true" the list starts with an empty item.
    ''' </summary>
    Public Class ServerSelection
        Inherits TCAdmin.SDK.Web.UI.UserControl

        Protected WithEvents AdvancedDropDownList1 As Global.Web.Base.AdvancedDropDownList

        Private _selectedValue As String

        Public Property AutoDataBind As Boolean = True
        ''' <summary>Load the servers when the list opens; the stand-in list has them from the start.</summary>
        Public Property LoadOnDemand As Boolean
        ''' <summary>List virtual servers too; the store's servers hold none (they are kept as VirtualServer objects).</summary>
        Public Property ShowVirtualServers As Boolean = True

        Public Property AutoPostBack As Boolean
            Get
                Return Me.DropDownList.AutoPostBack
            End Get
            Set(value As Boolean)
                Me.DropDownList.AutoPostBack = value
            End Set
        End Property

        Public Property ToolTip As String
            Get
                Return Me.AdvancedDropDownList1.ToolTip
            End Get
            Set(value As String)
                Me.AdvancedDropDownList1.ToolTip = value
            End Set
        End Property

        Public Property SelectedValue As String
            Get
                Return Me.DropDownList.SelectedValue
            End Get
            Set(value As String)
                _selectedValue = value
                If Me.DropDownList.Items.FindByValue(If(value, String.Empty)) IsNot Nothing Then Me.DropDownList.SelectedValue = value
            End Set
        End Property

        Public ReadOnly Property DropDownList As System.Web.UI.WebControls.DropDownList
            Get
                Return CType(Me.AdvancedDropDownList1.FindControl("AdvancedDropDownList1"), System.Web.UI.WebControls.DropDownList)
            End Get
        End Property

        Protected Overrides Sub OnLoad(e As EventArgs)
            MyBase.OnLoad(e)
            Me.AdvancedDropDownList1.AutoDataBind = False
            If Me.AutoDataBind AndAlso Me.ViewState("Bound") Is Nothing Then Me.DataBind()
        End Sub

        Public Overrides Sub DataBind()
            Me.AdvancedDropDownList1.DataSource = TCAdmin.SDK.Objects.ObjectBase.GetList(Of TCAdmin.SDK.Objects.Server)()
            Me.AdvancedDropDownList1.DataBind()
            If Me.Attributes("AddEmptyItem") = "true" Then Me.DropDownList.Items.Insert(0, String.Empty)
            Me.ViewState("Bound") = True
            Me.SelectedValue = _selectedValue
        End Sub
    End Class
End Namespace
