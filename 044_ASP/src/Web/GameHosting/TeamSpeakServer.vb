Namespace Web.GameHosting
    ''' <summary>
    ''' Code-behind of the TeamSpeak server picker (~/Interface/GameHosting/UserControls/ObjectSelection/TeamSpeakServer.ascx):
    ''' a list of the dedicated TeamSpeak servers that voice servers are made on; SelectedValue is the
    ''' chosen one. No such server is kept here (the voice servers' jobs come later), so the list is
    ''' empty.
    ''' </summary>
    Public Class TeamSpeakServer
        Inherits TCAdmin.SDK.Web.UI.UserControl

        Protected WithEvents AdvancedDropDownList1 As Global.Web.Base.AdvancedDropDownList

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
