Namespace Web.Base
    ''' <summary>
    ''' Code-behind of the object list picker (~/Interface/Base/UserControls/ObjectSelection/AdvancedDropDownList.ascx):
    ''' a drop-down list of objects, bound to its data source on first load when AutoDataBind is set.
    ''' </summary>
    Public Class AdvancedDropDownList
        Inherits TCAdmin.SDK.Web.UI.UserControl

        Protected WithEvents AdvancedDropDownList1 As TCAdmin.SDK.Web.UI.AdvancedDropDownList
        Protected WithEvents RequiredFieldValidator1 As TCAdmin.SDK.Web.UI.RequiredFieldValidator
        Protected WithEvents ValidationContainer As System.Web.UI.HtmlControls.HtmlGenericControl

        Public Property AutoDataBind As Boolean
        Public Property LoadOnDemand As Boolean
        Public Property ShowDropDownOnTextboxClick As Boolean
        Public Property DataSource As Object

        ''' <summary>The list itself.</summary>
        Public ReadOnly Property DropDownList As TCAdmin.SDK.Web.UI.AdvancedDropDownList
            Get
                Return Me.AdvancedDropDownList1
            End Get
        End Property

        Public Property DataTextField As String
            Get
                Return Me.AdvancedDropDownList1.DataTextField
            End Get
            Set(value As String)
                Me.AdvancedDropDownList1.DataTextField = value
            End Set
        End Property

        Public Property DataValueField As String
            Get
                Return Me.AdvancedDropDownList1.DataValueField
            End Get
            Set(value As String)
                Me.AdvancedDropDownList1.DataValueField = value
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

        Protected Overrides Sub OnLoad(e As EventArgs)
            MyBase.OnLoad(e)
            If Me.AutoDataBind AndAlso Not Me.IsPostBack Then Me.DataBind()
        End Sub

        Public Overrides Sub DataBind()
            Me.AdvancedDropDownList1.DataSource = Me.DataSource
            MyBase.DataBind()
        End Sub
    End Class
End Namespace
