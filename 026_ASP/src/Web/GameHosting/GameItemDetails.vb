Imports TCAdmin.SDK.Objects

Namespace Web.GameHosting
    ''' <summary>
    ''' What the forms of a game's sub-items (custom variables, maps, mods, scripts, updates, keys,
    ''' links) share. The game is ?gameid= (the form shows nothing for a game that is not there); with
    ''' the item's id in the query string (ItemIdParameter) the form edits that item, which must be one
    ''' of that game's, and without it the form makes a new item of the game. Save (on the tab tool bar) checks the form's validation group, takes the
    ''' fields back (TakeItem) and saves the item; a new one then goes to the game's list (ListPage).
    ''' Delete deletes the item and Cancel goes back to the list.
    ''' </summary>
    Public MustInherit Class GameItemDetails(Of T As {ObjectBase, New})
        Inherits TCAdmin.SDK.Web.UI.UserControl

        Protected WithEvents TabToolBar1 As Global.Web.Base.TabToolBar
        Protected WithEvents RecordInformation1 As Global.Web.Base.RecordInformation
        Protected WithEvents PanelContainer As TCAdmin.SDK.Web.UI.Panel

        Private _gameId As Integer
        Private _item As T
        Private _found As Boolean

        ''' <summary>The query string name of the item's id, e.g. "variableid".</summary>
        Protected MustOverride ReadOnly Property ItemIdParameter As String
        ''' <summary>The list of the game's items of this kind, e.g. "~/Interface/GameHosting/GameMods.aspx".</summary>
        Protected MustOverride ReadOnly Property ListPage As String
        ''' <summary>The validation group of the form's fields.</summary>
        Protected MustOverride ReadOnly Property ValidationGroup As String
        ''' <summary>Shows the item in the form's fields.</summary>
        Protected MustOverride Sub ShowItem(item As T)
        ''' <summary>Takes the form's fields back into the item.</summary>
        Protected MustOverride Sub TakeItem(item As T)

        ''' <summary>The game of ?gameid=.</summary>
        Protected ReadOnly Property GameId As Integer
            Get
                Return _gameId
            End Get
        End Property

        ''' <summary>The item edited; Nothing while the form makes a new one.</summary>
        Protected ReadOnly Property Item As T
            Get
                Return _item
            End Get
        End Property

        Private ReadOnly Property ListUrl As String
            Get
                Return Me.ListPage & "?gameid=" & _gameId
            End Get
        End Property

        Protected Overrides Sub OnInit(e As EventArgs)
            MyBase.OnInit(e)
            Integer.TryParse(Me.Request.QueryString("gameid"), _gameId)
        End Sub

        ''' <summary>Finds the game's item (a subclass fills its lists in OnInit, after the game is known) and shows it.</summary>
        Protected Overrides Sub OnLoad(e As EventArgs)
            MyBase.OnLoad(e)
            Dim idText As String = Me.Request.QueryString(Me.ItemIdParameter)
            Dim id As Integer
            If ObjectBase.GetById(Of TCAdmin.GameHosting.SDK.Objects.Game)(_gameId) Is Nothing Then
                _found = False
            ElseIf String.IsNullOrEmpty(idText) Then
                _found = True
            ElseIf Integer.TryParse(idText, id) Then
                _item = ObjectBase.GetById(Of T)(id)
                _found = _item IsNot Nothing AndAlso CObj(_item).GameId = _gameId
            End If
            If Not _found Then
                Me.PanelContainer.Visible = False
                Return
            End If
            Me.TabToolBar1.ButtonDelete.Visible = _item IsNot Nothing
            Me.TabToolBar1.ButtonCancel.NavigateUrl = Me.ListUrl
            If Me.IsPostBack Then Return
            Dim shown As T = If(_item, New T())
            ShowItem(shown)
            If Me.RecordInformation1 IsNot Nothing Then Me.RecordInformation1.LoadRecordInformation(shown)
        End Sub

        Private Sub TabToolBar1_ButtonClick(sender As Object, e As Telerik.Web.UI.RadToolBarEventArgs) Handles TabToolBar1.ButtonClick
            If Not _found Then Return
            Select Case e.Item.Value
                Case "save"
                    Me.Page.Validate(Me.ValidationGroup)
                    If Not Me.Page.IsValid Then Return
                    Dim saved As T = _item
                    If saved Is Nothing Then
                        saved = New T()
                        CObj(saved).GameId = _gameId
                    End If
                    TakeItem(saved)
                    If Me.RecordInformation1 IsNot Nothing Then Me.RecordInformation1.SaveRecordInformation(saved)
                    saved.Save()
                    If _item Is Nothing Then Me.Response.Redirect(Me.ListUrl, True)
                    Me.TabToolBar1.ShowInformation("The changes have been saved.")
                Case "delete"
                    ' Late bound, so that an item's own Delete (a mod's deletes its lines) runs.
                    If _item IsNot Nothing Then CObj(_item).Delete()
                    Me.Response.Redirect(Me.ListUrl, True)
            End Select
        End Sub

        ''' <summary>Selects the list's item of this value, if it has one.</summary>
        Protected Shared Sub SelectValue(list As System.Web.UI.WebControls.ListControl, value As Object)
            Dim found As System.Web.UI.WebControls.ListItem = list.Items.FindByValue(Convert.ToString(value))
            If found Is Nothing Then Return
            list.ClearSelection()
            found.Selected = True
        End Sub

        ''' <summary>The value of a numeric box as a whole number (0 when empty).</summary>
        Protected Shared Function WholeNumber(box As TCAdmin.SDK.Web.UI.NumericTextBox) As Integer
            Return CInt(If(box.Value, 0))
        End Function
    End Class

    ''' <summary>
    ''' What the lists of a game's sub-items share: the grid lists the items of the game of ?gameid=,
    ''' and its row address, written with {0} for the game's id and {1} for the item's, leads to the
    ''' row's item of that game. New is offered for a game that is there.
    ''' </summary>
    Public Module GameItemList
        Public Sub ShowGameItems(grid As Global.Web.Base.Grid, rowUrl As String)
            Dim gameId As Integer
            Integer.TryParse(System.Web.HttpContext.Current.Request.QueryString("gameid"), gameId)
            grid.Filter = Function(o) CObj(o).GameId = gameId
            grid.OnRowClickUrl = rowUrl.Replace("{0}", gameId.ToString()).Replace("{1}", "{0}")
            grid.CanAddNew = ObjectBase.GetById(Of TCAdmin.GameHosting.SDK.Objects.Game)(gameId) IsNot Nothing
        End Sub
    End Module
End Namespace
