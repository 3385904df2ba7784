Imports System.IO
Imports TCAdmin.GameHosting.SDK.Objects
Imports TCAdmin.SDK.Objects

Namespace Web.GameHosting
    ''' <summary>
    ''' Code-behind of the game import dialog (~/Interface/GameHosting/GameImportDialog.aspx): reads a
    ''' game exported from its form (the Export button of the game form; Game.Export) from the file
    ''' chosen, and saves it as a new game or over the game chosen, with the features ticked (its
    ''' settings and kinds of sub-items, ImportFeatures). A version-1 configuration can't be read here: the dialog says so.
    ''' </summary>
    Public Class GameImportDialog
        Inherits TCAdmin.SDK.Web.UI.Page

        Protected WithEvents RadAjaxManager1 As Telerik.Web.UI.RadAjaxManagerProxy
        Protected WithEvents LabelImportVersion As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents RadioButtonImportV2 As TCAdmin.SDK.Web.UI.RadioButton
        Protected WithEvents RadioButtonImportV1 As TCAdmin.SDK.Web.UI.RadioButton
        Protected WithEvents RadioButtonNewGame As TCAdmin.SDK.Web.UI.RadioButton
        Protected WithEvents RadioButtonUpdateGame As TCAdmin.SDK.Web.UI.RadioButton
        Protected WithEvents LabelGameId As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents DropDownListUpdateGame As TCAdmin.SDK.Web.UI.DropDownList
        Protected WithEvents TRGameId As System.Web.UI.HtmlControls.HtmlTableRow
        Protected WithEvents LabelGameConfiguration As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents FileUploadGameConfiguration As System.Web.UI.WebControls.FileUpload
        Protected WithEvents LabelImportFeatures As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents PlaceHolderImportFeatures As TCAdmin.SDK.Web.UI.PlaceHolder
        Protected WithEvents TRv2Features As System.Web.UI.HtmlControls.HtmlTableRow
        Protected WithEvents TRv1Features As System.Web.UI.HtmlControls.HtmlTableRow
        Protected WithEvents ButtonImport As TCAdmin.SDK.Web.UI.Button
        Protected WithEvents Message1 As TCAdmin.SDK.Web.UI.Message
        Protected WithEvents PanelImport As TCAdmin.SDK.Web.UI.Panel

        Protected Overrides Sub OnInit(e As EventArgs)
            MyBase.OnInit(e)
            Me.PlaceHolderImportFeatures.FlagType = GetType(TCAdmin.GameHosting.SDK.Resources.Objects.ImportFeatures).AssemblyQualifiedName
        End Sub

        Protected Overrides Sub OnLoad(e As EventArgs)
            MyBase.OnLoad(e)
            Me.Form.Enctype = "multipart/form-data"
            If Not Me.IsPostBack Then
                For Each game As Game In ObjectBase.GetList(Of Game)()
                    Me.DropDownListUpdateGame.Items.Add(New System.Web.UI.WebControls.ListItem(game.Name, game.Id.ToString()))
                Next
            End If
            Me.TRGameId.Visible = Me.RadioButtonUpdateGame.Checked
        End Sub

        Private Sub ButtonImport_Click(sender As Object, e As EventArgs) Handles ButtonImport.Click
            If Me.RadioButtonImportV1.Checked Then
                Me.Message1.ShowError("A version 1 configuration can't be imported here.")
                Return
            End If
            If Not Me.FileUploadGameConfiguration.HasFile Then
                Me.Message1.ShowError("Choose the file to import.")
                Return
            End If
            Dim target As Game = If(Me.RadioButtonUpdateGame.Checked, ObjectBase.GetById(Of Game)(CInt(Val(Me.DropDownListUpdateGame.SelectedValue))), New Game())
            If target Is Nothing Then
                Me.Message1.ShowError("Choose the game to overwrite.")
                Return
            End If
            Try
                Using reader As New StreamReader(Me.FileUploadGameConfiguration.FileContent)
                    target.Import(reader.ReadToEnd(), CType(Me.PlaceHolderImportFeatures.Flags, TCAdmin.GameHosting.SDK.Resources.Objects.ImportFeatures))
                End Using
            Catch ex As FormatException
                Me.Message1.ShowError(ex.Message)
                Return
            End Try
            Me.Message1.ShowInformation(String.Format("The game {0} has been imported.", target.Name))
        End Sub
    End Class
End Namespace
