Imports System.Globalization
Imports TCAdmin.SDK.Objects

Namespace Web.Base
    ''' <summary>
    ''' Code-behind of the language form (~/Interface/Base/UserControls/LanguageDetails.ascx): the
    ''' language's name, the culture its numbers and dates are written in (with samples of its
    ''' formats) and whether it is the default language. With NewLanguageMode it creates a language;
    ''' without it, it edits the language of ?langid=, can delete it and leads to its translation
    ''' pages.
    ''' </summary>
    Public Class LanguageDetails
        Inherits TCAdmin.SDK.Web.UI.UserControl

        Protected WithEvents RadAjaxManager1 As Telerik.Web.UI.RadAjaxManagerProxy
        Protected WithEvents TabLanguageInfo As Telerik.Web.UI.RadTab
        Protected WithEvents RadTabStripLanguageDetails As Telerik.Web.UI.RadTabStrip
        Protected WithEvents TabToolBar1 As Global.Web.Base.TabToolBar
        Protected WithEvents LabelId As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents LabelIdDisplay As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents LabelName As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxName As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents DropDownListLanguages As TCAdmin.SDK.Web.UI.DropDownList
        Protected WithEvents CheckBoxDefault As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents LabelNumberFormat As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents LabelNumberDisplay As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents LabelTimeFormat As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents LabelTimeDisplay As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents LabelShortDateFormat As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents LabelShortDateDisplay As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents LabelLongDateFormat As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents LabelLongDateDisplay As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents PageViewLanguageInfo As Telerik.Web.UI.RadPageView
        Protected WithEvents RadMultiPageLanguageDetails As Telerik.Web.UI.RadMultiPage
        Protected WithEvents PanelContainer As TCAdmin.SDK.Web.UI.Panel

        Public Const ListUrl As String = "~/Interface/Base/Languages.aspx"

        ''' <summary>Set by the create page (before Load): the form makes a new language.</summary>
        Public Property NewLanguageMode As Boolean

        Private _language As Language

        Protected Overrides Sub OnLoad(e As EventArgs)
            MyBase.OnLoad(e)
            Dim id As Integer
            If Not Me.NewLanguageMode AndAlso Integer.TryParse(Me.Request.QueryString("langid"), id) Then _language = ObjectBase.GetById(Of Language)(id)
            If Not Me.NewLanguageMode AndAlso _language Is Nothing Then
                Me.PanelContainer.Visible = False
                Return
            End If
            Me.TabToolBar1.ButtonDelete.Visible = Not Me.NewLanguageMode
            If Not Me.NewLanguageMode Then
                For Each page As String() In {New String() {"Translate Pages", "TranslatePages"}, New String() {"Translate Web Forms", "TranslateWebForms"}, New String() {"Translate Other", "TranslateOther"}}
                    Me.TabToolBar1.AddButton(page(0), page(1), "TabToolBarLinkButton").NavigateUrl = String.Format("~/Interface/Base/{0}.aspx?langid={1}", page(1), _language.Id)
                Next
            End If
            If Me.IsPostBack Then Return

            Me.DropDownListLanguages.DataSource = CultureInfo.GetCultures(CultureTypes.SpecificCultures).OrderBy(Function(c) c.NativeName, StringComparer.OrdinalIgnoreCase).ToList()
            Me.DropDownListLanguages.DataBind()
            Dim language As Language = If(_language, New Language With {.Culture = CultureInfo.CurrentCulture.Name})
            Me.LabelIdDisplay.Text = If(_language Is Nothing, String.Empty, _language.Id.ToString())
            Me.TextBoxName.Text = language.Name
            If Me.DropDownListLanguages.Items.FindByValue(language.Culture) IsNot Nothing Then Me.DropDownListLanguages.SelectedValue = language.Culture
            Me.CheckBoxDefault.Checked = language.IsDefault
            ShowFormats()
        End Sub

        ''' <summary>A new culture fills an empty name with its own name.</summary>
        Private Sub DropDownListLanguages_SelectedIndexChanged(sender As Object, e As EventArgs) Handles DropDownListLanguages.SelectedIndexChanged
            If Me.TextBoxName.Text.Trim().Length = 0 Then Me.TextBoxName.Text = Me.DropDownListLanguages.SelectedItem.Text
            ShowFormats()
        End Sub

        ''' <summary>Samples of the chosen culture's number, time and date formats.</summary>
        Private Sub ShowFormats()
            If Me.DropDownListLanguages.SelectedItem Is Nothing Then Return
            Dim culture As New CultureInfo(Me.DropDownListLanguages.SelectedValue)
            Dim sample As Date = Date.Now
            Me.LabelNumberDisplay.Text = 1234567.89.ToString("N", culture)
            Me.LabelTimeDisplay.Text = sample.ToString("T", culture)
            Me.LabelShortDateDisplay.Text = sample.ToString("d", culture)
            Me.LabelLongDateDisplay.Text = sample.ToString("D", culture)
        End Sub

        Private Sub TabToolBar1_ButtonClick(sender As Object, e As Telerik.Web.UI.RadToolBarEventArgs) Handles TabToolBar1.ButtonClick
            If Not Me.PanelContainer.Visible Then Return
            Select Case e.Item.Value
                Case "save"
                    Save()
                Case "delete"
                    If _language IsNot Nothing Then _language.Delete()
                    Me.Response.Redirect(ListUrl, True)
                Case "cancel"
                    Me.Response.Redirect(ListUrl, True)
            End Select
        End Sub

        Private Sub Save()
            If Me.TextBoxName.Text.Trim().Length = 0 Then
                Me.TabToolBar1.ShowError("The language's name is required.")
                Return
            End If
            Dim language As Language = If(_language, New Language())
            language.Name = Me.TextBoxName.Text.Trim()
            language.Culture = Me.DropDownListLanguages.SelectedValue
            language.IsDefault = Me.CheckBoxDefault.Checked
            language.Save()
            If Me.NewLanguageMode Then Me.Response.Redirect(ListUrl, True)
            Me.TabToolBar1.ShowInformation("The language has been saved.")
        End Sub
    End Class
End Namespace
