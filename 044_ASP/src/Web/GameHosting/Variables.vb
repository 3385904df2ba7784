Namespace Web.GameHosting
    ''' <summary>
    ''' Code-behind of the game variable picker (~/Interface/GameHosting/UserControls/ObjectSelection/Variables.ascx):
    ''' the base variable picker (Variables1) with the variables a game's command lines and port
    ''' expressions may hold, which its host sets.
    ''' </summary>
    Public Class Variables
        Inherits TCAdmin.SDK.Web.UI.UserControl

        Protected WithEvents Variables1 As Global.Web.Base.Variables

        Public Property ToolTip As String
            Get
                Return Me.Variables1.ToolTip
            End Get
            Set(value As String)
                Me.Variables1.ToolTip = value
            End Set
        End Property

        Public Sub SetVariables(variables As IEnumerable(Of String))
            Me.Variables1.SetVariables(variables)
        End Sub
    End Class
End Namespace
