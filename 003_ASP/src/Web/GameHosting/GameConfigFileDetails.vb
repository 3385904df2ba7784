Imports TCAdmin.GameHosting.SDK.Objects
Imports TCAdmin.SDK.Objects

Namespace Web.GameHosting
    ''' <summary>
    ''' Code-behind of the config file form (~/Interface/GameHosting/UserControls/GameConfigFileDetails.ascx):
    ''' a config file of the game of ?gameid= (a stored game): its relative path (required),
    ''' description, view order, whether the configuration editor is offered, values are read back and the path is
    ''' hidden, and its template (with the variables its configuration editor's form sets, to insert).
    ''' With NewConfigFileMode it creates one; without it, it edits the config file of ?configfileid=,
    ''' can delete it and opens its configuration editor (GameConfigFileFormBuilder.aspx).
    ''' </summary>
    Public Class GameConfigFileDetails
        Inherits TCAdmin.SDK.Web.UI.UserControl

        Protected WithEvents RadAjaxManager1 As Telerik.Web.UI.RadAjaxManagerProxy
        Protected WithEvents TabConfigFileInfo As Telerik.Web.UI.RadTab
        Protected WithEvents TabConfigFileTemplate As Telerik.Web.UI.RadTab
        Protected WithEvents RadTabStripConfigFileDetails As Telerik.Web.UI.RadTabStrip
        Protected WithEvents TabToolBar1 As Global.Web.Base.TabToolBar
        Protected WithEvents LabelRelativePath As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxRelativePath As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents RequiredFieldValidatorRelativePath As TCAdmin.SDK.Web.UI.RequiredFieldValidator
        Protected WithEvents LabelDescription As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxDescription As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents LabelViewOrder As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents NumericTextBoxViewOrder As TCAdmin.SDK.Web.UI.NumericTextBox
        Protected WithEvents CheckBoxEnableConfigurationEditor As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents CheckBoxReadValues As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents CheckBoxHideFilePath As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents RecordInformation1 As Global.Web.Base.RecordInformation
        Protected WithEvents PanelInfoContainer As TCAdmin.SDK.Web.UI.Panel
        Protected WithEvents PageViewConfigurationFileInformation As Telerik.Web.UI.RadPageView
        Protected WithEvents LabelTemplateVariables As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents Variables1 As Global.Web.Base.Variables
        Protected WithEvents HyperLinkInsertTemplate As TCAdmin.SDK.Web.UI.HyperLink
        Protected WithEvents CodeEditor1 As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents PageViewTemplate As Telerik.Web.UI.RadPageView
        Protected WithEvents RadMultiPageConfigurationFileDetails As Telerik.Web.UI.RadMultiPage
        Protected WithEvents PanelContainer As TCAdmin.SDK.Web.UI.Panel
        Protected WithEvents RadScriptBlock1 As Telerik.Web.UI.RadScriptBlock

        ''' <summary>Set by the create page (before Load): the form makes a new config file.</summary>
        Public Property NewConfigFileMode As Boolean

        Private _gameId As Integer
        Private _file As GameConfigFile
        Private _found As Boolean

        Private ReadOnly Property ListUrl As String
            Get
                Return "~/Interface/GameHosting/GameConfigFiles.aspx?gameid=" & _gameId
            End Get
        End Property

        Protected Overrides Sub OnLoad(e As EventArgs)
            MyBase.OnLoad(e)
            _found = Integer.TryParse(Me.Request.QueryString("gameid"), _gameId) AndAlso ObjectBase.GetById(Of Game)(_gameId) IsNot Nothing
            If _found AndAlso Not Me.NewConfigFileMode Then
                Dim id As Integer
                If Integer.TryParse(Me.Request.QueryString("configfileid"), id) Then _file = ObjectBase.GetById(Of GameConfigFile)(id)
                _found = _file IsNot Nothing AndAlso _file.GameId = _gameId
            End If
            If Not _found Then
                Me.PanelContainer.Visible = False
                Return
            End If
            Me.TabToolBar1.ButtonDelete.Visible = Not Me.NewConfigFileMode
            Me.TabToolBar1.ButtonCancel.NavigateUrl = Me.ListUrl
            If Not Me.NewConfigFileMode Then
                Me.TabToolBar1.AddButton("Configuration Editor", "configeditor", "TabToolBarConfigEditorButton").NavigateUrl =
                    "~/Interface/GameHosting/GameConfigFileFormBuilder.aspx?gameid=" & _gameId & "&configfileid=" & _file.Id
            End If
            Dim file As GameConfigFile = If(_file, New GameConfigFile())
            Me.Variables1.SetVariables(DynamicFormItem.FromXml(file.FormItems).Where(Function(i) i.HasValue).Select(Function(i) "$[" & i.Variable & "]"))
            Me.HyperLinkInsertTemplate.NavigateUrl = "javascript:(function(){var l=document.getElementById('" & Me.Variables1.ClientID & "').getElementsByTagName('select')[0],t=document.getElementById('" &
                Me.CodeEditor1.ClientID & "');if(l&&l.value){var s=t.selectionStart||0;t.value=t.value.substring(0,s)+l.value+t.value.substring(t.selectionEnd||s);}})();"
            If Me.IsPostBack Then Return
            Me.TextBoxRelativePath.Text = file.RelativePath
            Me.TextBoxDescription.Text = file.Description
            Me.NumericTextBoxViewOrder.Value = file.ViewOrder
            Me.CheckBoxEnableConfigurationEditor.Checked = file.EnableConfigurationEditor
            Me.CheckBoxReadValues.Checked = file.ReadValues
            Me.CheckBoxHideFilePath.Checked = file.HideFilePath
            Me.CodeEditor1.Text = file.Template
            Me.RecordInformation1.LoadRecordInformation(file)
        End Sub

        Private Sub TabToolBar1_ButtonClick(sender As Object, e As Telerik.Web.UI.RadToolBarEventArgs) Handles TabToolBar1.ButtonClick
            If Not _found Then Return
            Select Case e.Item.Value
                Case "save"
                    Me.Page.Validate("ConfigFile")
                    If Not Me.Page.IsValid Then Return
                    Dim file As GameConfigFile = If(_file, New GameConfigFile With {.GameId = _gameId})
                    file.RelativePath = Me.TextBoxRelativePath.Text.Trim()
                    file.Description = Me.TextBoxDescription.Text.Trim()
                    file.ViewOrder = CInt(If(Me.NumericTextBoxViewOrder.Value, 0))
                    file.EnableConfigurationEditor = Me.CheckBoxEnableConfigurationEditor.Checked
                    file.ReadValues = Me.CheckBoxReadValues.Checked
                    file.HideFilePath = Me.CheckBoxHideFilePath.Checked
                    file.Template = Me.CodeEditor1.Text
                    Me.RecordInformation1.SaveRecordInformation(file)
                    file.Save()
                    If Me.NewConfigFileMode Then Me.Response.Redirect(Me.ListUrl, True)
                    Me.TabToolBar1.ShowInformation("The config file has been saved.")
                Case "delete"
                    If _file IsNot Nothing Then _file.Delete()
                    Me.Response.Redirect(Me.ListUrl, True)
            End Select
        End Sub
    End Class
End Namespace
