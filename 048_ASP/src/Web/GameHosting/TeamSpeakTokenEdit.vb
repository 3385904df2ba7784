Imports TCAdmin.GameHosting.SDK.TeamSpeak

Namespace Web.GameHosting
    ''' <summary>
    ''' Code-behind of the voice server token editor (~/Interface/GameHosting/UserControls/Grid/TeamSpeakTokenEdit.ascx):
    ''' a privilege key of the virtual voice server that gives a server group, or a channel group in
    ''' a channel; the voice server program makes the key when it is first saved.
    ''' </summary>
    Public Class TeamSpeakTokenEdit
        Inherits TeamSpeakItemEdit(Of VoiceServerToken)

        Protected WithEvents LabelToken As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents LabelTokenDisplay As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents LabelType As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents DropDownListType As TCAdmin.SDK.Web.UI.DropDownList
        Protected WithEvents LabelGroup As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents DropDownListServerGroup As TCAdmin.SDK.Web.UI.DropDownList
        Protected WithEvents DropDownListChannelGroup As TCAdmin.SDK.Web.UI.DropDownList
        Protected WithEvents LabelChannel As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents DropDownListChannel As TCAdmin.SDK.Web.UI.DropDownList
        Protected WithEvents TRChannel As System.Web.UI.HtmlControls.HtmlTableRow
        Protected WithEvents LabelDescription As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxDescription As TCAdmin.SDK.Web.UI.TextBox

        Protected Overrides Sub OnInit(e As EventArgs)
            MyBase.OnInit(e)
            If Me.DropDownListType.Items.Count = 0 Then
                Me.DropDownListType.Items.Add(New System.Web.UI.WebControls.ListItem("Server Group", "0"))
                Me.DropDownListType.Items.Add(New System.Web.UI.WebControls.ListItem("Channel Group", "1"))
                Me.DropDownListServerGroup.DataSource = VoiceServerGroup.ServerGroups
                Me.DropDownListChannelGroup.DataSource = VoiceServerGroup.ChannelGroups
                Me.DropDownListChannel.DataSource = VoiceServerGroup.Channels
                Me.DropDownListServerGroup.DataBind()
                Me.DropDownListChannelGroup.DataBind()
                Me.DropDownListChannel.DataBind()
            End If
        End Sub

        Protected Overrides Sub Show(token As VoiceServerToken)
            Me.LabelTokenDisplay.Text = token.Token
            Me.DropDownListType.SelectedValue = token.TokenType.ToString()
            Dim groups As TCAdmin.SDK.Web.UI.DropDownList = If(token.TokenType = 1, Me.DropDownListChannelGroup, Me.DropDownListServerGroup)
            If groups.Items.FindByValue(token.GroupId.ToString()) IsNot Nothing Then groups.SelectedValue = token.GroupId.ToString()
            If Me.DropDownListChannel.Items.FindByValue(token.ChannelId.ToString()) IsNot Nothing Then Me.DropDownListChannel.SelectedValue = token.ChannelId.ToString()
            Me.TextBoxDescription.Text = token.Description
        End Sub

        Protected Overrides Sub Fill(token As VoiceServerToken)
            token.TokenType = CInt(Me.DropDownListType.SelectedValue)
            Dim channelGroup As Boolean = token.TokenType = 1
            token.GroupId = CInt(If(channelGroup, Me.DropDownListChannelGroup, Me.DropDownListServerGroup).SelectedValue)
            token.ChannelId = If(channelGroup, CInt(Me.DropDownListChannel.SelectedValue), 0)
            token.Description = Me.TextBoxDescription.Text.Trim()
        End Sub

        Protected Overrides Sub SaveItem(token As VoiceServerToken)
            token.Save()
        End Sub

        Protected Overrides Sub OnPreRender(e As EventArgs)
            MyBase.OnPreRender(e)
            ' A channel group token names its channel.
            Dim channelGroup As Boolean = Me.DropDownListType.SelectedValue = "1"
            Me.DropDownListServerGroup.Visible = Not channelGroup
            Me.DropDownListChannelGroup.Visible = channelGroup
            Me.TRChannel.Visible = channelGroup
        End Sub
    End Class
End Namespace
