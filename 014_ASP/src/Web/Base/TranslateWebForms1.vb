Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports TCAdmin.SDK.Objects
Imports TCAdmin.SDK.Web
Imports Telerik.Web.UI

Namespace Web.Base
    ''' <summary>
    ''' Code-behind of the translation of web forms
    ''' (~/Interface/Base/UserControls/TranslateWebForms.ascx) into the language of ?langid= (else
    ''' the one the user chose at sign-in): the web forms (the compiled user controls of the site),
    ''' the controls of the chosen one that have a text, a tool tip or an error message, and for the
    ''' control clicked each of those attributes with its original and its translation; Save keeps
    ''' the translations. A form draws its controls with them for a user who chose that language at
    ''' sign-in. The form's other texts (its code's own) have none here: the Other tab stays empty.
    ''' </summary>
    Public Class TranslateWebForms1
        Inherits TCAdmin.SDK.Web.UI.UserControl

        Protected WithEvents RadAjaxManager1 As RadAjaxManagerProxy
        Protected WithEvents RadScriptBlock1 As RadScriptBlock
        Protected WithEvents LabelSelectedLanguage As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents LabelSelectedLanguageDisplay As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents LabelWebForms As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents DropDownListWebForms As TCAdmin.SDK.Web.UI.DropDownList
        Protected WithEvents TabControls As RadTab
        Protected WithEvents TabOther As RadTab
        Protected WithEvents RadTabStripLanguageDetails As RadTabStrip
        Protected WithEvents TabToolBar1 As Global.Web.Base.TabToolBar
        Protected WithEvents TreeViewControls As RadTreeView
        Protected WithEvents RadPaneLeft As RadPane
        Protected WithEvents RadSplitBar1 As RadSplitBar
        Protected WithEvents RepeaterAttributes As Repeater
        Protected WithEvents RadPaneRight As RadPane
        Protected WithEvents RadSplitter1 As RadSplitter
        Protected WithEvents PageViewWebFormControls As RadPageView
        Protected WithEvents TreeViewOther As RadTreeView
        Protected WithEvents RadPane1 As RadPane
        Protected WithEvents RadSplitBar2 As RadSplitBar
        Protected WithEvents RepeaterOther As Repeater
        Protected WithEvents RadPane2 As RadPane
        Protected WithEvents RadSplitter2 As RadSplitter
        Protected WithEvents PageViewWebFormOther As RadPageView
        Protected WithEvents RadMultiPageWebFormDetails As RadMultiPage
        Protected WithEvents PanelContainer As TCAdmin.SDK.Web.UI.Panel

        Private _language As Language
        Private _form As String
        ''' <summary>The chosen form's controls that have translatable attributes, by ID.</summary>
        Private ReadOnly _controls As New Dictionary(Of String, Control)()

        ''' <summary>The web forms: the virtual paths of the compiled user controls (from the site's .compiled markers).</summary>
        Public Shared Function GetWebForms() As List(Of String)
            Return IO.Directory.GetFiles(System.Web.HttpRuntime.BinDirectory, "*.ascx.*.compiled").
                Select(Function(f) Text.RegularExpressions.Regex.Match(IO.File.ReadAllText(f), "virtualPath=""([^""]+)""").Groups(1).Value).
                Where(Function(p) p.Length > 0).Select(Function(p) "~" & p).OrderBy(Function(p) p, StringComparer.OrdinalIgnoreCase).ToList()
        End Function

        ''' <summary>Lists the forms and the controls of the chosen one (before the posted click is read).</summary>
        Protected Overrides Sub OnInit(e As EventArgs)
            MyBase.OnInit(e)
            _language = Translations.GetLanguageToTranslate(Me.Request.QueryString("langid"))
            If _language Is Nothing Then Return
            Dim forms As List(Of String) = GetWebForms()
            For Each form As String In forms
                Me.DropDownListWebForms.Items.Add(New ListItem(form.Substring(2), form))
            Next
            _form = Me.Request.Form(Me.DropDownListWebForms.UniqueID)
            If Not forms.Contains(_form) Then _form = forms.FirstOrDefault()
            If _form Is Nothing Then Return
            Try
                AddControls(Me.LoadControl(_form))
            Catch ex As Exception
                ' A form that can't be built outside its page offers no controls.
            End Try
            For Each id As String In _controls.Keys.OrderBy(Function(k) k)
                Me.TreeViewControls.Nodes.Add(New RadTreeNode(id, id))
            Next
        End Sub

        Private Sub AddControls(parent As Control)
            For Each child As Control In parent.Controls
                If Not String.IsNullOrEmpty(child.ID) AndAlso Not _controls.ContainsKey(child.ID) AndAlso GetAttributes(child).Count > 0 Then _controls(child.ID) = child
                If Not TypeOf child Is INamingContainer Then AddControls(child)
            Next
        End Sub

        ''' <summary>The control's translatable attributes that have a value, with that value.</summary>
        Private Shared Function GetAttributes(target As Control) As Dictionary(Of String, String)
            Dim found As New Dictionary(Of String, String)()
            For Each name As String In Translations.GetWebFormAttributes(target)
                Dim attribute As Reflection.PropertyInfo = target.GetType().GetProperty(name, GetType(String))
                Dim value As String = If(attribute Is Nothing OrElse Not attribute.CanWrite, Nothing, CStr(attribute.GetValue(target, Nothing)))
                If Not String.IsNullOrEmpty(value) Then found(name) = value
            Next
            Return found
        End Function

        Protected Overrides Sub OnLoad(e As EventArgs)
            MyBase.OnLoad(e)
            Global.Web.Base.Languages1.ShowTranslatedLanguage(_language, Me.PanelContainer, Me.LabelSelectedLanguageDisplay, Me.TabToolBar1)
        End Sub

        ''' <summary>Another form: its controls, none clicked.</summary>
        Private Sub DropDownListWebForms_SelectedIndexChanged(sender As Object, e As EventArgs) Handles DropDownListWebForms.SelectedIndexChanged
            BindAttributes(Nothing)
        End Sub

        Private Sub TreeViewControls_NodeClick(sender As Object, e As RadTreeNodeEventArgs) Handles TreeViewControls.NodeClick
            BindAttributes(e.Node.Value)
        End Sub

        ''' <summary>Shows the attributes of the control of that ID: name, original value, translation and key.</summary>
        Private Sub BindAttributes(id As String)
            Dim target As Control = Nothing
            If id IsNot Nothing Then _controls.TryGetValue(id, target)
            Me.RepeaterAttributes.DataSource = If(target Is Nothing, New Dictionary(Of String, String)(), GetAttributes(target)).Select(Function(a)
                    Dim key As String = Translations.WebFormKey(_form, id, a.Key)
                    Return New With {.Name = a.Key, .OriginalValue = a.Value, .Value = Translation.GetText(_language.Id, key, String.Empty), .Key = key}
                End Function).ToList()
            Me.RepeaterAttributes.DataBind()
        End Sub

        Private Sub TabToolBar1_ButtonClick(sender As Object, e As RadToolBarEventArgs) Handles TabToolBar1.ButtonClick
            If e.Item.Value <> "save" OrElse _language Is Nothing Then Return
            If Me.RepeaterAttributes.Items.Count = 0 Then
                Me.TabToolBar1.ShowError("Select a control to translate.")
                Return
            End If
            For Each item As RepeaterItem In Me.RepeaterAttributes.Items
                Translation.SetText(_language.Id, DirectCast(item.FindControl("HiddenFieldKey"), HiddenField).Value, DirectCast(item.FindControl("TextBoxValue"), TextBox).Text.Trim())
            Next
            Me.TabToolBar1.ShowInformation("The translations have been saved.")
        End Sub

        ''' <summary>The automatic translation service can't be had here.</summary>
        Protected Sub AutoTranslateItem(sender As Object, e As EventArgs)
            Me.TabToolBar1.ShowError("The automatic translation service is not available.")
        End Sub

        ''' <summary>The auto-translate links stay hidden: no translation service is available.</summary>
        Protected Sub LinkButtonLoad(sender As Object, e As EventArgs)
            DirectCast(sender, Control).Visible = False
        End Sub
    End Class
End Namespace
