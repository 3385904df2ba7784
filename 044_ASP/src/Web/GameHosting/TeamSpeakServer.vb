Namespace Web.GameHosting
    ''' <summary>
    ''' Code-behind of the TeamSpeak server picker (~/Interface/GameHosting/UserControls/ObjectSelection/TeamSpeakServer.ascx):
    ''' a list of the dedicated TeamSpeak servers that voice servers are made on; SelectedValue is the
    ''' chosen one: the enabled voice server records.
    ''' </summary>
    Public Class TeamSpeakServer
        Inherits TCAdmin.SDK.Web.UI.UserControl

        Protected WithEvents AdvancedDropDownList1 As Global.Web.Base.AdvancedDropDownList

        Protected Overrides Sub OnInit(e As EventArgs)
            MyBase.OnInit(e)
            Me.AdvancedDropDownList1.DataSource = TCAdmin.SDK.Objects.ObjectBase.GetList(Of TCAdmin.GameHosting.SDK.Objects.TeamSpeakServer)().FindAll(Function(s) s.Enabled)
        End Sub

        Public Property AutoPostBack As Boolean
            Get
                Return Me.List.AutoPostBack
            End Get
            Set(value As Boolean)
                Me.List.AutoPostBack = value
            End Set
        End Property

        Public ReadOnly Property SelectedValue As String
            Get
                Return Me.List.SelectedValue
            End Get
        End Property

        Private ReadOnly Property List As System.Web.UI.WebControls.DropDownList
            Get
                Return CType(Me.AdvancedDropDownList1.FindControl("AdvancedDropDownList1"), System.Web.UI.WebControls.DropDownList)
            End Get
        End Property
    End Class
End Namespace
