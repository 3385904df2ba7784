Imports System.Reflection
Imports TCAdmin.SDK.Objects
Imports TCAdmin.SDK.Web

Namespace Web.Base
    ''' <summary>
    ''' Code-behind of the translation of other texts
    ''' (~/Interface/Base/UserControls/TranslateOther.ascx) into the language of ?langid= (else the
    ''' one the user chose at sign-in): the resource classes (the classes of a Resources namespace
    ''' with text messages), the messages of the chosen one in the tree, and the original and
    ''' translated text of the message clicked there; Save keeps the translation. The code reads the
    ''' message in the language the user chose at sign-in.
    ''' </summary>
    Public Class TranslateOther1
        Inherits TCAdmin.SDK.Web.UI.UserControl

        Protected WithEvents RadAjaxManager1 As Telerik.Web.UI.RadAjaxManagerProxy
        Protected WithEvents RadScriptBlock1 As Telerik.Web.UI.RadScriptBlock
        Protected WithEvents LabelSelectedLanguage As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents LabelSelectedLanguageDisplay As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents LabelResources As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents DropDownListResources As TCAdmin.SDK.Web.UI.DropDownList
        Protected WithEvents TabMessages As Telerik.Web.UI.RadTab
        Protected WithEvents RadTabStripLanguageDetails As Telerik.Web.UI.RadTabStrip
        Protected WithEvents TabToolBar1 As Global.Web.Base.TabToolBar
        Protected WithEvents TreeViewMessages As Telerik.Web.UI.RadTreeView
        Protected WithEvents RadPane1 As Telerik.Web.UI.RadPane
        Protected WithEvents RadSplitBar1 As Telerik.Web.UI.RadSplitBar
        Protected WithEvents LabelName As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents LabelNameDisplay As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents LabelOriginalText As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents LabelOriginalTextDisplay As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents LabelTranslatedText As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxTranslatedText As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents LinkButtonAutoTranslateText As TCAdmin.SDK.Web.UI.LinkButton
        Protected WithEvents PanelOther As TCAdmin.SDK.Web.UI.Panel
        Protected WithEvents RadPane2 As Telerik.Web.UI.RadPane
        Protected WithEvents RadSplitter1 As Telerik.Web.UI.RadSplitter
        Protected WithEvents PageViewMessages As Telerik.Web.UI.RadPageView
        Protected WithEvents RadMultiPageOther As Telerik.Web.UI.RadMultiPage
        Protected WithEvents PanelContainer As TCAdmin.SDK.Web.UI.Panel

        Private _language As Language
        Private _resource As Type

        ''' <summary>The message clicked in the tree (its property name).</summary>
        Private Property SelectedMessage As String
            Get
                Return CStr(Me.ViewState("SelectedMessage"))
            End Get
            Set(value As String)
                Me.ViewState("SelectedMessage") = value
            End Set
        End Property

        ''' <summary>The resource classes: public classes of a Resources namespace with shared text messages.</summary>
        Public Shared Function GetResourceTypes() As List(Of Type)
            Dim found As New List(Of Type)()
            For Each loaded As Assembly In AppDomain.CurrentDomain.GetAssemblies()
                If loaded.IsDynamic OrElse Not loaded.GetName().Name.StartsWith("TCAdmin") Then Continue For
                For Each candidate As Type In loaded.GetExportedTypes()
                    If candidate.IsClass AndAlso If(candidate.Namespace, String.Empty).Contains(".Resources") AndAlso GetMessages(candidate).Count > 0 Then found.Add(candidate)
                Next
            Next
            Return found.OrderBy(Function(t) t.FullName).ToList()
        End Function

        Private Shared Function GetMessages(resource As Type) As List(Of PropertyInfo)
            Return resource.GetProperties(BindingFlags.Public Or BindingFlags.Static).Where(Function(p) p.PropertyType Is GetType(String) AndAlso p.CanRead).ToList()
        End Function

        ''' <summary>Lists the resources and the messages of the chosen one (before the posted click is read).</summary>
        Protected Overrides Sub OnInit(e As EventArgs)
            MyBase.OnInit(e)
            _language = Translations.GetLanguageToTranslate(Me.Request.QueryString("langid"))
            If _language Is Nothing Then Return
            Dim resources As List(Of Type) = GetResourceTypes()
            For Each resource As Type In resources
                Dim name As String = resource.FullName
                Me.DropDownListResources.Items.Add(New System.Web.UI.WebControls.ListItem(name.Substring(name.IndexOf(".Resources.") + ".Resources.".Length), name))
            Next
            Dim chosen As String = Me.Request.Form(Me.DropDownListResources.UniqueID)
            _resource = If(resources.Find(Function(t) t.FullName = chosen), resources.FirstOrDefault())
            If _resource Is Nothing Then Return
            For Each message As PropertyInfo In GetMessages(_resource)
                Me.TreeViewMessages.Nodes.Add(New Telerik.Web.UI.RadTreeNode(message.Name, message.Name))
            Next
        End Sub

        Protected Overrides Sub OnLoad(e As EventArgs)
            MyBase.OnLoad(e)
            Global.Web.Base.Languages1.ShowTranslatedLanguage(_language, Me.PanelContainer, Me.LabelSelectedLanguageDisplay, Me.TabToolBar1)
        End Sub

        Private Sub DropDownListResources_SelectedIndexChanged(sender As Object, e As EventArgs) Handles DropDownListResources.SelectedIndexChanged
            Me.SelectedMessage = Nothing
        End Sub

        Private Sub TreeViewMessages_NodeClick(sender As Object, e As Telerik.Web.UI.RadTreeNodeEventArgs) Handles TreeViewMessages.NodeClick
            Me.SelectedMessage = e.Node.Value
            Me.TextBoxTranslatedText.Text = Translation.GetText(_language.Id, MessageKey(), String.Empty)
        End Sub

        Private Function MessageKey() As String
            Return Translations.ResourceKey(_resource.FullName, Me.SelectedMessage)
        End Function

        Private Sub TabToolBar1_ButtonClick(sender As Object, e As Telerik.Web.UI.RadToolBarEventArgs) Handles TabToolBar1.ButtonClick
            If e.Item.Value <> "save" OrElse _language Is Nothing Then Return
            If _resource Is Nothing OrElse String.IsNullOrEmpty(Me.SelectedMessage) Then
                Me.TabToolBar1.ShowError("Select a message to translate.")
                Return
            End If
            Translation.SetText(_language.Id, MessageKey(), Me.TextBoxTranslatedText.Text.Trim())
            Me.TabToolBar1.ShowInformation("The translation has been saved.")
        End Sub

        ''' <summary>Shows the message clicked: its name, its original text and the text box of its translation.</summary>
        Protected Overrides Sub OnPreRender(e As EventArgs)
            MyBase.OnPreRender(e)
            Dim message As PropertyInfo = If(_resource Is Nothing OrElse Me.SelectedMessage Is Nothing, Nothing, _resource.GetProperty(Me.SelectedMessage, BindingFlags.Public Or BindingFlags.Static))
            Me.PanelOther.Visible = message IsNot Nothing
            If message Is Nothing Then Return
            Me.LabelNameDisplay.Text = message.Name
            Me.LabelOriginalTextDisplay.Text = Translations.GetOriginal(message)
        End Sub
    End Class
End Namespace
