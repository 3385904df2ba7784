Imports TCAdmin.GameHosting.SDK.Objects

Namespace Web.GameHosting
    ''' <summary>
    ''' Code-behind of the game guide (~/Interface/GameHosting/UserControls/GameGuide.ascx) on the create
    ''' game guide page: a new game in five steps (Back and Next): the guide's introduction, the server
    ''' and folder of the game's files, its executable and command line, its main configuration file,
    ''' and its ports and query protocol; Finish creates the game, named after its folder, and opens it
    ''' for editing. The folders, executables and configuration files are read from the chosen
    ''' server's game files by the server's own service, which can't be had here: the lists stay
    ''' empty, and the guide says no game folder was found.
    ''' </summary>
    Public Class GameGuide
        Inherits TCAdmin.SDK.Web.UI.UserControl

        Protected WithEvents LabelStepInfo As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents PlaceHolder1 As TCAdmin.SDK.Web.UI.PlaceHolder
        Protected WithEvents LabelServer As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents Servers1 As Global.Web.Base.ServerSelection
        Protected WithEvents LabelGameFolder As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents LabelGameFilesPath As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents DropDownListGameFolder As TCAdmin.SDK.Web.UI.DropDownList
        Protected WithEvents PlaceHolder2 As TCAdmin.SDK.Web.UI.PlaceHolder
        Protected WithEvents LabelExecutable As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents DropDownListExecutable As TCAdmin.SDK.Web.UI.DropDownList
        Protected WithEvents LabelCommandLine As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxCommandLine As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents PlaceHolder3 As TCAdmin.SDK.Web.UI.PlaceHolder
        Protected WithEvents LabelConfigFile As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents DropDownListConfigFile As TCAdmin.SDK.Web.UI.DropDownList
        Protected WithEvents LabelConfigFileContents As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxConfigFileContents As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents PlaceHolder4 As TCAdmin.SDK.Web.UI.PlaceHolder
        Protected WithEvents LabelGamePort As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents NumericTextBoxGamePort As TCAdmin.SDK.Web.UI.NumericTextBox
        Protected WithEvents LabelQueryPort As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents NumericTextBoxQueryPort As TCAdmin.SDK.Web.UI.NumericTextBox
        Protected WithEvents LabelRconPort As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents NumericTextBoxRConPort As TCAdmin.SDK.Web.UI.NumericTextBox
        Protected WithEvents LabelQueryProtocol As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents DropDownListQueryProtocol As TCAdmin.SDK.Web.UI.DropDownList
        Protected WithEvents PlaceHolder5 As TCAdmin.SDK.Web.UI.PlaceHolder
        Protected WithEvents Message1 As TCAdmin.SDK.Web.UI.Message
        Protected WithEvents ButtonBack As TCAdmin.SDK.Web.UI.Button
        Protected WithEvents ButtonNext As TCAdmin.SDK.Web.UI.Button
        Protected WithEvents ButtonFinish As TCAdmin.SDK.Web.UI.Button
        Protected WithEvents HyperLinkAdvanced As TCAdmin.SDK.Web.UI.HyperLink
        Protected WithEvents PanelButtons As TCAdmin.SDK.Web.UI.Panel
        Protected WithEvents PanelConfiguration As TCAdmin.SDK.Web.UI.Panel

        Private Const LastStep As Integer = 5

        ''' <summary>The step shown, 1 to 5.</summary>
        Private Property CurrentStep As Integer
            Get
                Return CInt(If(Me.ViewState("Step"), 1))
            End Get
            Set(value As Integer)
                Me.ViewState("Step") = value
            End Set
        End Property

        Protected Overrides Sub OnLoad(e As EventArgs)
            MyBase.OnLoad(e)
            If Me.IsPostBack Then Return
            Me.Servers1.DataBind()
            For Each protocol As String In TCAdmin.GameHosting.SDK.GameQuery.Protocols
                Me.DropDownListQueryProtocol.Items.Add(protocol)
            Next
        End Sub

        Private Sub ButtonBack_Click(sender As Object, e As EventArgs) Handles ButtonBack.Click
            Me.CurrentStep = Math.Max(1, Me.CurrentStep - 1)
        End Sub

        Private Sub ButtonNext_Click(sender As Object, e As EventArgs) Handles ButtonNext.Click
            If Me.CurrentStep = 2 AndAlso String.IsNullOrEmpty(Me.DropDownListGameFolder.SelectedValue) Then
                Me.Message1.ShowError("No game folder was found on the selected server.")
                Return
            End If
            Me.CurrentStep = Math.Min(LastStep, Me.CurrentStep + 1)
        End Sub

        Private Sub ButtonFinish_Click(sender As Object, e As EventArgs) Handles ButtonFinish.Click
            Dim folder As String = Me.DropDownListGameFolder.SelectedItem.Text
            Dim game As New Game With {.Name = folder, .ShortName = folder.ToLowerInvariant(), .FilesFolderName = folder,
                .RelativeExecutable = Me.DropDownListExecutable.SelectedValue, .DefaultCommandLine = Me.TextBoxCommandLine.Text,
                .GamePort = CInt(If(Me.NumericTextBoxGamePort.Value, 0)), .QueryPort = CInt(If(Me.NumericTextBoxQueryPort.Value, 0)),
                .RConPort = CInt(If(Me.NumericTextBoxRConPort.Value, 0)), .QueryProtocol = Me.DropDownListQueryProtocol.SelectedValue}
            game.Save()
            Me.Response.Redirect("~/Interface/GameHosting/EditGame.aspx?gameid=" & game.Id, True)
        End Sub

        ''' <summary>Shows the current step's fields and the buttons it has.</summary>
        Protected Overrides Sub OnPreRender(e As EventArgs)
            MyBase.OnPreRender(e)
            Dim steps As TCAdmin.SDK.Web.UI.PlaceHolder() = {Me.PlaceHolder1, Me.PlaceHolder2, Me.PlaceHolder3, Me.PlaceHolder4, Me.PlaceHolder5}
            For i As Integer = 0 To steps.Length - 1
                steps(i).Visible = i + 1 = Me.CurrentStep
            Next
            Me.LabelStepInfo.Text = String.Format("Step {0} of {1}", Me.CurrentStep, LastStep)
            Me.ButtonBack.Visible = Me.CurrentStep > 1
            Me.ButtonNext.Visible = Me.CurrentStep < LastStep
            Me.ButtonFinish.Visible = Me.CurrentStep = LastStep
        End Sub
    End Class
End Namespace
