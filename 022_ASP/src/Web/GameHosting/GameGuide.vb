Imports TCAdmin.GameHosting.SDK.Objects

Namespace Web.GameHosting
    ''' <summary>
    ''' Code-behind of the game guide (~/Interface/GameHosting/UserControls/GameGuide.ascx) on the create
    ''' game guide page: a new game in five steps (Back and Next): the guide's introduction, the server
    ''' and folder of the game's files, its executable and command line, its main configuration file,
    ''' and its ports and query protocol; Finish creates the game, named after its folder, for the server's
    ''' system, with the game form's default slots, offered for creation, with the
    ''' chosen configuration file (its contents as the template), and opens it for editing. The game
    ''' folders are the folders in the server's game files path (its GameFilesPath setting, else
    ''' GameFiles at its disk's root), read through the server's monitor; the executables and
    ''' configuration files are the files in the chosen folder.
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

        Protected Overrides Sub OnInit(e As EventArgs)
            MyBase.OnInit(e)
            AddHandler Me.Servers1.DropDownList.SelectedIndexChanged, AddressOf Servers1_SelectedIndexChanged
        End Sub

        Private ReadOnly Property Monitor As TCAdmin.SDK.ServerMonitor
            Get
                Return TCAdmin.SDK.Objects.ObjectBase.GetById(Of TCAdmin.SDK.Objects.Server)(CInt(Me.Servers1.SelectedValue)).GetMonitor()
            End Get
        End Property

        ''' <summary>Lists the game folders of the chosen server, under its game files path.</summary>
        Private Sub Servers1_SelectedIndexChanged(sender As Object, e As EventArgs)
            Me.DropDownListGameFolder.Items.Clear()
            Me.LabelGameFilesPath.Text = String.Empty
            If String.IsNullOrEmpty(Me.Servers1.SelectedValue) Then Return
            Dim server = TCAdmin.SDK.Objects.ObjectBase.GetById(Of TCAdmin.SDK.Objects.Server)(CInt(Me.Servers1.SelectedValue))
            Dim monitor = server.GetMonitor()
            Dim path As String = If(server.Setting("GameFilesPath"), monitor.Combine(monitor.GetRoot(), "GameFiles"))
            Me.LabelGameFilesPath.Text = monitor.Combine(path, String.Empty)
            If Not monitor.DirectoryExists(path) Then Return
            Me.DropDownListGameFolder.DataSource = monitor.GetDirectories(path, False).Select(Function(name) New With {.Name = name, .FullName = monitor.Combine(path, name)}).ToList()
            Me.DropDownListGameFolder.DataBind()
        End Sub

        ''' <summary>Lists the files of the chosen game folder, by their paths in it, as its executables and configuration files.</summary>
        Private Sub ListGameFiles()
            Dim folder As String = Me.DropDownListGameFolder.SelectedValue
            ' The monitor may give the files' paths without the drive letter of the folder asked for.
            Dim withoutDrive = Function(p As String) System.Text.RegularExpressions.Regex.Replace(p, "^[A-Za-z]:", String.Empty)
            Dim files = Me.Monitor.FindFiles(folder).Select(Function(f) withoutDrive(f).Substring(withoutDrive(folder).Length).TrimStart("\"c, "/"c)).OrderBy(Function(f) f, StringComparer.OrdinalIgnoreCase).ToList()
            For Each list As TCAdmin.SDK.Web.UI.DropDownList In {Me.DropDownListExecutable, Me.DropDownListConfigFile}
                list.Items.Clear()
                For Each file As String In files
                    list.Items.Add(file)
                Next
            Next
            Me.DropDownListConfigFile_SelectedIndexChanged(Me, EventArgs.Empty)
        End Sub

        ''' <summary>Shows the chosen configuration file's contents.</summary>
        Private Sub DropDownListConfigFile_SelectedIndexChanged(sender As Object, e As EventArgs) Handles DropDownListConfigFile.SelectedIndexChanged
            Dim file As String = Me.DropDownListConfigFile.SelectedValue
            Me.TextBoxConfigFileContents.Text = If(String.IsNullOrEmpty(file), String.Empty, Me.Monitor.ReadFile(Me.Monitor.Combine(Me.DropDownListGameFolder.SelectedValue, file)))
        End Sub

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
            If Me.CurrentStep = 2 Then Me.ListGameFiles()
            Me.CurrentStep = Math.Min(LastStep, Me.CurrentStep + 1)
        End Sub

        Private Sub ButtonFinish_Click(sender As Object, e As EventArgs) Handles ButtonFinish.Click
            Dim folder As String = Me.DropDownListGameFolder.SelectedItem.Text
            Dim game As New Game With {.Name = folder, .ShortName = folder.ToLowerInvariant(), .FilesFolderName = folder,
                .RelativeExecutable = Me.DropDownListExecutable.SelectedValue, .DefaultCommandLine = Me.TextBoxCommandLine.Text,
                .GamePort = CInt(If(Me.NumericTextBoxGamePort.Value, 0)), .QueryPort = CInt(If(Me.NumericTextBoxQueryPort.Value, 0)),
                .RConPort = CInt(If(Me.NumericTextBoxRConPort.Value, 0)), .QueryProtocol = Me.DropDownListQueryProtocol.SelectedValue,
                .OperatingSystem = TCAdmin.SDK.Objects.ObjectBase.GetById(Of TCAdmin.SDK.Objects.Server)(CInt(Me.Servers1.SelectedValue)).OperatingSystem,
                .MinSlots = 1, .MaxSlots = 32, .DefaultSlots = 16, .ShowInCreateList = True}
            game.Save()
            If Not String.IsNullOrEmpty(Me.DropDownListConfigFile.SelectedValue) Then
                Dim configFile As New GameConfigFile With {.GameId = game.Id, .RelativePath = Me.DropDownListConfigFile.SelectedValue, .Template = Me.TextBoxConfigFileContents.Text}
                configFile.Save()
            End If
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
