Imports System.Web.UI.WebControls
Imports TCAdmin.SDK.Database

Namespace Web.Base
    ''' <summary>
    ''' Code-behind of the custom theme form (~/Interface/Base/UserControls/ThemeDetails.ascx): the
    ''' theme's name, title prefix, host name, log out address and switches; its options (the values
    ''' of its system theme's .config files, shown with the system theme's values until the theme
    ''' sets its own); and its custom header and footer HTML and stylesheet. With NewThemeMode it
    ''' creates a theme: an administrator's belongs to the system, another user's to that user, who
    ''' makes no more than the theme limit of the user's role. Without it, it edits the theme of
    ''' ?themeowner= and ?themeid= (the user's own, for a user who is not an administrator) and can
    ''' delete it.
    ''' </summary>
    Public Class ThemeDetails
        Inherits TCAdmin.SDK.Web.UI.UserControl

        Protected WithEvents RadScriptBlock1 As Telerik.Web.UI.RadScriptBlock
        Protected WithEvents TabThemeInfo As Telerik.Web.UI.RadTab
        Protected WithEvents TabThemeOptions As Telerik.Web.UI.RadTab
        Protected WithEvents TabThemeAdvanced As Telerik.Web.UI.RadTab
        Protected WithEvents RadTabStripLanguageDetails As Telerik.Web.UI.RadTabStrip
        Protected WithEvents TabToolBar1 As Global.Web.Base.TabToolBar
        Protected WithEvents LabelThemeLocation As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents LabelThemeLocationDisplay As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents LabelThemeOwner As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents UsersOwner As Global.Web.Base.Users2
        Protected WithEvents TRThemeOwner As System.Web.UI.HtmlControls.HtmlTableRow
        Protected WithEvents LabelSystemTheme As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents DropDownListSystemTheme As TCAdmin.SDK.Web.UI.DropDownList
        Protected WithEvents TRSystemTheme As System.Web.UI.HtmlControls.HtmlTableRow
        Protected WithEvents LabelName As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxName As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents RequiredFieldValidatorName As TCAdmin.SDK.Web.UI.RequiredFieldValidator
        Protected WithEvents LabelPageTitle As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxPageTitle As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents RequiredFieldValidatorPageTitle As TCAdmin.SDK.Web.UI.RequiredFieldValidator
        Protected WithEvents LabelHostName As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxHostName As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents LabelLogOutUrl As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxLogOutUrl As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents CheckBoxDefaultResellerTheme As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents TRDefaultResellerTheme As System.Web.UI.HtmlControls.HtmlTableRow
        Protected WithEvents CheckBoxEnabled As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents TREnabled As System.Web.UI.HtmlControls.HtmlTableRow
        Protected WithEvents CheckBoxDefault As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents LabelThemeType As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents RadioButtonBasicTheme As TCAdmin.SDK.Web.UI.RadioButton
        Protected WithEvents RadioButtonAdvancedTheme As TCAdmin.SDK.Web.UI.RadioButton
        Protected WithEvents PanelThemeInfo As TCAdmin.SDK.Web.UI.Panel
        Protected WithEvents PageViewThemeInfo As Telerik.Web.UI.RadPageView
        Protected WithEvents RepeaterConfigFile As Repeater
        Protected WithEvents PlaceHolderThemeOptions As TCAdmin.SDK.Web.UI.PlaceHolder
        Protected WithEvents PlaceHolderBasic As TCAdmin.SDK.Web.UI.PlaceHolder
        Protected WithEvents PageViewThemeOptions As Telerik.Web.UI.RadPageView
        Protected WithEvents LabelVariables As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents DropDownListVariables As TCAdmin.SDK.Web.UI.DropDownList
        Protected WithEvents HyperLinkInsertVariable As TCAdmin.SDK.Web.UI.HyperLink
        Protected WithEvents LabelHtmlHeader As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxHtmlHeader As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents LabelHtmlFooter As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxHtmlFooter As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents LabelCustomCss As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents FileUploadCustomCss As FileUpload
        Protected WithEvents CheckBoxDeleteCustomCss As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents PageViewAdvanced As Telerik.Web.UI.RadPageView
        Protected WithEvents RadMultiPageThemeDetails As Telerik.Web.UI.RadMultiPage
        Protected WithEvents PanelContainer As TCAdmin.SDK.Web.UI.Panel

        ''' <summary>The header of a config file's options ({0}: the file's name).</summary>
        Protected Const Message_ThemeOptionsHeader As String = "{0} Options"
        Public Const ListUrl As String = "~/Interface/Base/Themes.aspx"

        ''' <summary>Set by the create page (before Load): the form makes a new theme.</summary>
        Public Property NewThemeMode As Boolean

        Private _theme As TCAdmin.Web.Theme
        Private _ownerId As Integer

        ''' <summary>The system themes: the folders of ~/App_Themes.</summary>
        Private Function GetSystemThemes() As List(Of String)
            Return IO.Directory.GetDirectories(Me.Server.MapPath("~/App_Themes")).Select(Function(f) IO.Path.GetFileName(f)).ToList()
        End Function

        Protected Overrides Sub OnLoad(e As EventArgs)
            MyBase.OnLoad(e)
            _ownerId = Themes1.GetOwnerId()
            If Not Me.NewThemeMode Then _theme = TCAdmin.Web.Theme.GetTheme(Me.Request.QueryString("themeowner") & ":" & Me.Request.QueryString("themeid"))
            If Not Me.NewThemeMode AndAlso (_theme Is Nothing OrElse (_ownerId <> 0 AndAlso _theme.OwnerId <> _ownerId)) Then
                Me.PanelContainer.Visible = False
                Return
            End If
            Me.TabToolBar1.ButtonDelete.Visible = Not Me.NewThemeMode
            Me.TRThemeOwner.Visible = False
            Me.TRSystemTheme.Visible = Me.NewThemeMode
            If Me.IsPostBack Then Return

            Dim theme As TCAdmin.Web.Theme = If(_theme, New TCAdmin.Web.Theme())
            Me.DropDownListSystemTheme.DataSource = GetSystemThemes()
            Me.DropDownListSystemTheme.DataBind()
            If Me.DropDownListSystemTheme.Items.FindByValue(theme.SystemTheme) IsNot Nothing Then Me.DropDownListSystemTheme.SelectedValue = theme.SystemTheme
            If _theme IsNot Nothing Then
                Me.LabelThemeLocationDisplay.Text = String.Format("~/User_Themes/{0}/{1}/", _theme.OwnerId, _theme.ThemeId)
                Me.TextBoxName.Text = theme.Name
                Me.TextBoxPageTitle.Text = theme.PageTitle
            End If
            Me.TextBoxHostName.Text = theme.HostName
            Me.TextBoxLogOutUrl.Text = theme.LogOutUrl
            Me.CheckBoxEnabled.Checked = theme.Enabled
            Me.CheckBoxDefault.Checked = theme.IsDefault
            Me.CheckBoxDefaultResellerTheme.Checked = theme.DefaultResellerTheme
            Me.TextBoxHtmlHeader.Text = theme.HtmlHeader
            Me.TextBoxHtmlFooter.Text = theme.HtmlFooter
            BindOptions(theme)
        End Sub

        ''' <summary>Another system theme offers its own options.</summary>
        Private Sub DropDownListSystemTheme_SelectedIndexChanged(sender As Object, e As EventArgs) Handles DropDownListSystemTheme.SelectedIndexChanged
            BindOptions(New TCAdmin.Web.Theme With {.SystemTheme = Me.DropDownListSystemTheme.SelectedValue})
        End Sub

        ''' <summary>Lists the options of the system theme's .config files, each with the theme's value or else the system theme's.</summary>
        Private Sub BindOptions(theme As TCAdmin.Web.Theme)
            Dim options As Dictionary(Of String, String) = theme.Options
            Dim files As New List(Of Object)()
            Me.DropDownListVariables.Items.Clear()
            For Each file As String In IO.Directory.GetFiles(Me.Server.MapPath("~/App_Themes/" & theme.SystemTheme), "*.config").OrderBy(Function(f) f)
                Dim config As New XmlField()
                config.LoadFromFile(file)
                Dim fileName As String = IO.Path.GetFileNameWithoutExtension(file)
                files.Add(New With {.Name = fileName, .ThemeOptions = config.Keys.Select(Function(k) New With {.Name = k, .Value = If(options.ContainsKey(fileName & "." & k), options(fileName & "." & k), CStr(config(k)))}).ToList()})
                For Each key As String In config.Keys
                    Me.DropDownListVariables.Items.Add(String.Format("%{0}.{1}%", fileName, key))
                Next
            Next
            Me.RepeaterConfigFile.DataSource = files
            Me.RepeaterConfigFile.DataBind()
        End Sub

        ''' <summary>A drop-down list of an option shows the option's value.</summary>
        Protected Sub DropDownList_Databinding(sender As Object, e As EventArgs)
            Dim list As DropDownList = DirectCast(sender, DropDownList)
            Dim value As String = CStr(System.Web.UI.DataBinder.Eval(DirectCast(list.NamingContainer, RepeaterItem).DataItem, "Value"))
            If list.Items.FindByValue(value) IsNot Nothing Then list.SelectedValue = value
        End Sub

        ''' <summary>The options as entered: the value of each option's own editor, by FILE.KEY.</summary>
        Private Function ReadOptions() As Dictionary(Of String, String)
            Dim options As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
            For Each file As RepeaterItem In Me.RepeaterConfigFile.Items
                Dim prefix As String = DirectCast(file.FindControl("HiddenFieldKeyPrefix"), HiddenField).Value
                For Each item As RepeaterItem In DirectCast(file.FindControl("RepeaterConfigFileOptions"), Repeater).Items
                    Dim key As String = DirectCast(item.FindControl("HiddenFieldKey"), HiddenField).Value
                    Dim value As String
                    If key.EndsWith(".Color") Then
                        Dim color As Drawing.Color = DirectCast(item.FindControl("RadColorPickerItemValue"), Telerik.Web.UI.RadColorPicker).SelectedColor
                        value = String.Format("#{0:x2}{1:x2}{2:x2}", color.R, color.G, color.B)
                    ElseIf key.EndsWith(".Enabled") Then
                        value = DirectCast(item.FindControl("CheckBoxValue"), CheckBox).Checked.ToString()
                    ElseIf key.EndsWith(".Horizontal.Alignment") Then
                        value = DirectCast(item.FindControl("DropDownListHorizontalAlign"), DropDownList).SelectedValue
                    ElseIf key.EndsWith(".Display") Then
                        value = DirectCast(item.FindControl("DropDownListDisplay"), DropDownList).SelectedValue
                    ElseIf key.EndsWith("Page.Icons.Per.Row") Then
                        value = DirectCast(item.FindControl("NumericTextBoxItemValue"), TCAdmin.SDK.Web.UI.NumericTextBox).Text
                    ElseIf key.EndsWith(".Logo") OrElse key.EndsWith(".Icon") OrElse key.EndsWith(".Image") Then
                        Continue For
                    Else
                        value = DirectCast(item.FindControl("TextBoxItemValue"), TextBox).Text.Trim()
                    End If
                    options(prefix & key) = value
                Next
            Next
            Return options
        End Function

        Private Sub TabToolBar1_ButtonClick(sender As Object, e As Telerik.Web.UI.RadToolBarEventArgs) Handles TabToolBar1.ButtonClick
            If Not Me.PanelContainer.Visible Then Return
            Select Case e.Item.Value
                Case "save"
                    Save()
                Case "delete"
                    If _theme IsNot Nothing Then _theme.Delete()
                    Me.Response.Redirect(ListUrl, True)
                Case "cancel"
                    Me.Response.Redirect(ListUrl, True)
            End Select
        End Sub

        Private Sub Save()
            Me.Page.Validate("Theme")
            If Not Me.Page.IsValid Then Return
            If _theme Is Nothing AndAlso Themes1.HasReachedLimit(_ownerId) Then
                Me.TabToolBar1.ShowError(Themes1.LimitMessage)
                Return
            End If
            Dim theme As TCAdmin.Web.Theme = If(_theme, New TCAdmin.Web.Theme With {.OwnerId = _ownerId, .SystemTheme = Me.DropDownListSystemTheme.SelectedValue})
            theme.Name = Me.TextBoxName.Text.Trim()
            theme.PageTitle = Me.TextBoxPageTitle.Text
            theme.HostName = Me.TextBoxHostName.Text.Trim()
            theme.LogOutUrl = Me.TextBoxLogOutUrl.Text.Trim()
            theme.Enabled = Me.CheckBoxEnabled.Checked
            theme.IsDefault = Me.CheckBoxDefault.Checked
            theme.DefaultResellerTheme = Me.CheckBoxDefaultResellerTheme.Checked
            theme.HtmlHeader = Me.TextBoxHtmlHeader.Text
            theme.HtmlFooter = Me.TextBoxHtmlFooter.Text
            theme.Options = ReadOptions()
            If Me.CheckBoxDeleteCustomCss.Checked Then theme.CustomCss = Nothing
            If Me.FileUploadCustomCss.HasFile Then
                Using reader As New IO.StreamReader(Me.FileUploadCustomCss.FileContent)
                    theme.CustomCss = reader.ReadToEnd()
                End Using
            End If
            theme.Save()
            If Me.NewThemeMode Then Me.Response.Redirect(ListUrl, True)
            Me.CheckBoxDeleteCustomCss.Checked = False
            Me.TabToolBar1.ShowInformation("The theme has been saved.")
        End Sub

        ''' <summary>The insert link puts the chosen variable into the HTML field last focused.</summary>
        Protected Overrides Sub OnPreRender(e As EventArgs)
            MyBase.OnPreRender(e)
            Me.HyperLinkInsertVariable.NavigateUrl = String.Format("javascript:void(document.getElementById(window.SelectedHtmlField).value += document.getElementById('{0}').value);", Me.DropDownListVariables.ClientID)
        End Sub
    End Class
End Namespace
