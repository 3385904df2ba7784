' Stand-in for what the game-hosting SDK's sub-items of a game share (its maps, mods, scripts,
' updates, keys and links): each is kept in the object store with the id of its game (GameId), and
' a grid of them shows some of their properties.
Imports TCAdmin.SDK.Objects

Namespace TCAdmin.GameHosting.SDK.Objects
    Public MustInherit Class GameItem
        Inherits ObjectBase

        ''' <summary>The game the item belongs to.</summary>
        Public Property GameId As Integer
            Get
                Return CInt(If(GetValue("GameId"), "0"))
            End Get
            Set(value As Integer)
                SetValue("GameId", value)
            End Set
        End Property

        ''' <summary>The properties a grid of them shows until the user chooses.</summary>
        Protected MustOverride ReadOnly Property ShownColumns As String()

        Public Overrides Function GetGridColumns() As List(Of GridColumnInfo)
            Dim columns As List(Of GridColumnInfo) = MyBase.GetGridColumns()
            columns.ForEach(Sub(c) c.Shown = Me.ShownColumns.Contains(c.Name))
            Return columns
        End Function
    End Class
End Namespace
