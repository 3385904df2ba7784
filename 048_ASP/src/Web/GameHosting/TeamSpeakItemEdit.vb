Imports TCAdmin.GameHosting.SDK.TeamSpeak

Namespace Web.GameHosting
    ''' <summary>
    ''' What the voice server browser's editors of a user, token or ban share
    ''' (~/Interface/GameHosting/UserControls/Grid/TeamSpeak*Edit.ascx): the virtual voice server of
    ''' ?tsid= and ?port= (the editor draws nothing without it), and its item of ?itemid=, or a new
    ''' one without it. Save fills the item from the form and has the voice server program keep it;
    ''' Delete deletes it; then, as after Cancel, the browser shows its list again.
    ''' </summary>
    Public MustInherit Class TeamSpeakItemEdit(Of T As {VoiceServerItem, New})
        Inherits TCAdmin.SDK.Web.UI.UserControl

        Protected WithEvents ButtonSave As TCAdmin.SDK.Web.UI.Button
        Protected WithEvents ButtonDelete As TCAdmin.SDK.Web.UI.Button
        Protected WithEvents ButtonCancel As TCAdmin.SDK.Web.UI.Button

        Private _server As VirtualVoiceServer
        Private _item As T

        ''' <summary>Shows the item's values in the form (on the first request).</summary>
        Protected MustOverride Sub Show(item As T)

        ''' <summary>Puts the form's values into the item.</summary>
        Protected MustOverride Sub Fill(item As T)

        ''' <summary>Saves the item (a token makes its key as it is saved).</summary>
        Protected Overridable Sub SaveItem(item As T)
            item.Save()
        End Sub

        Protected Overrides Sub OnLoad(e As EventArgs)
            MyBase.OnLoad(e)
            Dim teamSpeakId, port, itemId As Integer
            Integer.TryParse(Me.Request.QueryString("tsid"), teamSpeakId)
            Integer.TryParse(Me.Request.QueryString("port"), port)
            _server = VoiceServerHost.GetServer(teamSpeakId, port)
            If _server Is Nothing Then
                Me.Visible = False
                Return
            End If
            If Integer.TryParse(Me.Request.QueryString("itemid"), itemId) Then _item = _server.GetItems(Of T)().Find(Function(i) i.Id = itemId)
            Me.ButtonDelete.Visible = _item IsNot Nothing
            If Not Me.IsPostBack Then Show(If(_item, _server.NewItem(Of T)()))
        End Sub

        Private Sub ButtonSave_Click(sender As Object, e As EventArgs) Handles ButtonSave.Click
            If _server Is Nothing Then Return
            Dim item As T = If(_item, _server.NewItem(Of T)())
            Fill(item)
            SaveItem(item)
            ShowList()
        End Sub

        Private Sub ButtonDelete_Click(sender As Object, e As EventArgs) Handles ButtonDelete.Click
            If _item IsNot Nothing Then _item.Delete()
            ShowList()
        End Sub

        Private Sub ButtonCancel_Click(sender As Object, e As EventArgs) Handles ButtonCancel.Click
            ShowList()
        End Sub

        ''' <summary>The browser's page without ?itemid=.</summary>
        Private Sub ShowList()
            Dim query As System.Collections.Specialized.NameValueCollection = System.Web.HttpUtility.ParseQueryString(Me.Request.Url.Query)
            query.Remove("itemid")
            Me.Response.Redirect(Me.Request.Path & "?" & query.ToString(), True)
        End Sub
    End Class
End Namespace
