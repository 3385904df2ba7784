Imports TCAdmin.GameHosting.SDK.Objects
Imports TCAdmin.SDK.Objects

Namespace Web.GameHosting
    ''' <summary>
    ''' Code-behind of the configuration editor of a game's config file
    ''' (~/Interface/GameHosting/UserControls/GameConfigFileFormBuilder.ascx): the form builder
    ''' (FormBuilder1) builds the form of the config file of ?configfileid= (of the game of ?gameid=),
    ''' its items setting the variables of the file's template; each change is kept in the config
    ''' file at once. The preview (FormViewer1) draws the form as it is kept.
    ''' </summary>
    Public Class GameConfigFileFormBuilder1
        Inherits TCAdmin.SDK.Web.UI.UserControl

        Protected WithEvents RadAjaxManager1 As Telerik.Web.UI.RadAjaxManagerProxy
        Protected WithEvents TabConfigEditorDesign As Telerik.Web.UI.RadTab
        Protected WithEvents TabConfigEditorPreview As Telerik.Web.UI.RadTab
        Protected WithEvents RadTabStripConfigEditor As Telerik.Web.UI.RadTabStrip
        Protected WithEvents TabToolBar1 As Global.Web.Base.TabToolBar
        Protected WithEvents FormBuilder1 As Global.Web.Base.FormBuilder
        Protected WithEvents PageViewConfigEditorDesign As Telerik.Web.UI.RadPageView
        Protected WithEvents FormViewer1 As Global.Web.Base.FormViewer
        Protected WithEvents PanelViewerWrapper As TCAdmin.SDK.Web.UI.Panel
        Protected WithEvents PageViewConfigEditorPreview As Telerik.Web.UI.RadPageView
        Protected WithEvents RadMultiPageConfigurationEditor As Telerik.Web.UI.RadMultiPage
        Protected WithEvents PanelContainer As TCAdmin.SDK.Web.UI.Panel

        Private _file As GameConfigFile

        Protected Overrides Sub OnInit(e As EventArgs)
            MyBase.OnInit(e)
            Me.TabToolBar1.ButtonSave.Visible = False
            Me.TabToolBar1.ButtonDelete.Visible = False
            ' The preview is drawn again on every request, as the form is kept.
            Me.FormViewer1.EnableViewState = False
        End Sub

        Protected Overrides Sub OnLoad(e As EventArgs)
            MyBase.OnLoad(e)
            Dim gameId, id As Integer
            If Integer.TryParse(Me.Request.QueryString("gameid"), gameId) AndAlso Integer.TryParse(Me.Request.QueryString("configfileid"), id) Then _file = ObjectBase.GetById(Of GameConfigFile)(id)
            If _file Is Nothing OrElse _file.GameId <> gameId Then
                Me.PanelContainer.Visible = False
                Return
            End If
            Me.TabToolBar1.ButtonCancel.NavigateUrl = "~/Interface/GameHosting/EditGameConfigFile.aspx?gameid=" & gameId & "&configfileid=" & id
            Me.FormBuilder1.Variables = DynamicFormItem.GetTemplateVariables(_file.Template)
            If Not Me.IsPostBack Then Me.FormBuilder1.Items = DynamicFormItem.FromXml(_file.FormItems)
        End Sub

        Private Sub FormBuilder1_FormChanged(sender As Object, e As EventArgs) Handles FormBuilder1.FormChanged
            _file.FormItems = DynamicFormItem.ToXml(Me.FormBuilder1.Items)
            _file.Save()
        End Sub

        ''' <summary>The preview draws the form as it is after this request's changes.</summary>
        Protected Overrides Sub OnPreRender(e As EventArgs)
            MyBase.OnPreRender(e)
            If _file IsNot Nothing Then Me.FormViewer1.LoadForm(DynamicFormItem.FromXml(_file.FormItems))
        End Sub
    End Class
End Namespace
