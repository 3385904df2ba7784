Imports TCAdmin.GameHosting.SDK.Objects

Namespace Web.GameHosting
    ''' <summary>
    ''' Code-behind of the game servers grid (~/Interface/GameHosting/UserControls/GameServers.ascx):
    ''' the game services in the store, each row leading to its service home; with UserId set (a
    ''' user's game servers), only that user's.
    ''' </summary>
    Public Class GameServers1
        Inherits TCAdmin.SDK.Web.UI.UserControl

        Protected WithEvents GridGameServers As Web.Base.Grid

        ''' <summary>The user whose services are listed; 0 lists every service.</summary>
        Public Property UserId As Integer

        Protected Overrides Sub OnLoad(e As EventArgs)
            If Me.UserId <> 0 Then
                Dim userId As Integer = Me.UserId
                Me.GridGameServers.Filter = Function(item) DirectCast(item, Service).UserId = userId
            End If
            MyBase.OnLoad(e)
        End Sub
    End Class
End Namespace
