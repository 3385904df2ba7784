' Builds the control panel login form and renders it, adding a cookie script in some cases. The
' constructor reads a shared string resource once. FrameworkInitialize points the control at that
' resource and calls __BuildControlTree, which has __BuildControlPanelLogin assemble labels, text
' boxes, drop-downs, two hidden captcha placeholders, a button and a message in markup order. Each
' builder also stores its control in an inherited field, and static HTML between controls comes
' either from inline literal strings or from fragments of the string resource. Rendering goes
' through __Render__control1, which renders the panel and then, on a first request under Mono 4.0
' or later, writes a script that sets language and theme cookies.
Imports TCAdmin.SDK
Imports TCAdmin.SDK.Web
Imports TCAdmin.SDK.Objects
Imports TCAdmin.SDK.Security
Imports TCAdmin.SDK.Users
Imports System.Web
Imports System.Web.HttpContext
Imports System.Web.UI.WebControls

Imports Web.Base.Login1

Namespace ASP
    <System.Runtime.CompilerServices.CompilerGlobalScope()>
    Public Partial Class interface_base_usercontrols_login_ascx
        Inherits Web.Base.Login1

        ''' <summary>
        ''' Shared across all instances, so the string resource is read by the first instance
        ''' constructed and reused by every later one.
        ''' </summary>
        Private Shared __initialized As Boolean
        ''' <summary>
        ''' Holds what ReadStringResource returned; FrameworkInitialize passes it to
        ''' SetStringResourcePointer so the CreateResourceBasedLiteralControl calls in the panel
        ''' builder can pull HTML fragments from it.
        ''' </summary>
        Private Shared __stringResource As Object

        Public Sub New()
            MyBase.New()
            ' Set on every instance, unlike the resource read below, which happens only once per
            ' application domain.
            Me.AppRelativeVirtualPath = "~/Interface/Base/UserControls/Login.ascx"
            ' The first construction reads the resource and sets the flag; later instances skip
            ' the read and rely on the shared value already stored.
            If Not __initialized Then
                __stringResource = Me.ReadStringResource()
                __initialized = True
            End If
        End Sub

        ''' <summary>
        ''' Every control builder follows one pattern: create the control, assign it to the matching
        ''' inherited field so base-class code works with this exact instance, set SkinID, apply the
        ''' page skin, then set ID and text.
        ''' </summary>
        Private Function __BuildControlLabelLoginTitle() As TCAdmin.SDK.Web.UI.Label
            Dim __ctrl As New TCAdmin.SDK.Web.UI.Label()
            Me.LabelLoginTitle = __ctrl
            __ctrl.SkinID = "TableHeaderLabel"
            ' Runs after SkinID so the TableHeaderLabel skin is the one looked up, and before
            ' Text, so values assigned afterwards win over any the skin supplies.
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "LabelLoginTitle"
            __ctrl.Text = "Control Panel Login"
            Return __ctrl
        End Function

        Private Function __BuildControlLabelUserId() As TCAdmin.SDK.Web.UI.Label
            Dim __ctrl As New TCAdmin.SDK.Web.UI.Label()
            Me.LabelUserId = __ctrl
            __ctrl.SkinID = "Label"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "LabelUserId"
            __ctrl.Text = "Username:"
            Return __ctrl
        End Function

        Private Function __BuildControlTextBoxUserId() As TCAdmin.SDK.Web.UI.TextBox
            Dim __ctrl As New TCAdmin.SDK.Web.UI.TextBox()
            ' No Text is set, so the box starts empty on a first request; on a postback ASP.NET
            ' restores what the user typed.
            Me.TextBoxUserId = __ctrl
            __ctrl.SkinID = "TextBox"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "TextBoxUserId"
            Return __ctrl
        End Function

        Private Function __BuildControlLabelPassword() As TCAdmin.SDK.Web.UI.Label
            Dim __ctrl As New TCAdmin.SDK.Web.UI.Label()
            Me.LabelPassword = __ctrl
            __ctrl.SkinID = "Label"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "LabelPassword"
            __ctrl.Text = "Password:"
            Return __ctrl
        End Function

        Private Function __BuildControlTextBoxPassword() As TCAdmin.SDK.Web.UI.TextBox
            Dim __ctrl As New TCAdmin.SDK.Web.UI.TextBox()
            Me.TextBoxPassword = __ctrl
            __ctrl.SkinID = "TextBox"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "TextBoxPassword"
            ' In Password mode the input renders as type=password and ASP.NET does not write the
            ' typed value back into the page, so the password box comes back empty after any
            ' postback.
            __ctrl.TextMode = System.Web.UI.WebControls.TextBoxMode.Password
            Return __ctrl
        End Function

        Private Function __BuildControlLabelLanguage() As TCAdmin.SDK.Web.UI.Label
            Dim __ctrl As New TCAdmin.SDK.Web.UI.Label()
            Me.LabelLanguage = __ctrl
            __ctrl.SkinID = "Label"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "LabelLanguage"
            __ctrl.Text = "Language:"
            Return __ctrl
        End Function

        Private Function __BuildControlDropDownListLanguages() As TCAdmin.SDK.Web.UI.DropDownList
            Dim __ctrl As New TCAdmin.SDK.Web.UI.DropDownList()
            Me.DropDownListLanguages = __ctrl
            __ctrl.SkinID = "DropDownList"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "DropDownListLanguages"
            ' Items bound later take their value from a LanguageId property and their text from a
            ' Name property; binding items without those properties fails at data-binding time.
            __ctrl.DataValueField = "LanguageId"
            __ctrl.DataTextField = "Name"
            ' A change of language posts the whole form back at once, without the Login button
            ' being pressed.
            __ctrl.AutoPostBack = True
            Return __ctrl
        End Function

        ''' <summary>
        ''' A single cell spanning both form columns, styled only as vertical spacing between the
        ''' language row and the theme row.
        ''' </summary>
        Private Function __BuildControl__control3() As System.Web.UI.HtmlControls.HtmlTableCell
            Dim __ctrl As New System.Web.UI.HtmlControls.HtmlTableCell("td")
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "TCAdmin_VerticalSpacer")
            __ctrl.ColSpan = 2
            Return __ctrl
        End Function

        Private Sub __BuildControl__control2(ByVal __ctrl As System.Web.UI.HtmlControls.HtmlTableCellCollection)
            Dim __cell As System.Web.UI.HtmlControls.HtmlTableCell = Me.__BuildControl__control3()
            __ctrl.Add(__cell)
        End Sub

        ''' <summary>
        ''' The row gets an ID and is stored in TRAboveThemes, giving code with access to that field
        ''' a handle on the whole spacer row.
        ''' </summary>
        Private Function __BuildControlTRAboveThemes() As System.Web.UI.HtmlControls.HtmlTableRow
            Dim __ctrl As New System.Web.UI.HtmlControls.HtmlTableRow()
            Me.TRAboveThemes = __ctrl
            __ctrl.ID = "TRAboveThemes"
            Me.__BuildControl__control2(__ctrl.Cells)
            Return __ctrl
        End Function

        Private Function __BuildControlLabelTheme() As TCAdmin.SDK.Web.UI.Label
            Dim __ctrl As New TCAdmin.SDK.Web.UI.Label()
            Me.LabelTheme = __ctrl
            __ctrl.SkinID = "Label"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "LabelTheme"
            __ctrl.Text = "Theme:"
            Return __ctrl
        End Function

        ''' <summary>
        ''' The name column cell; the whitespace literals around the label only keep the rendered
        ''' markup indented.
        ''' </summary>
        Private Function __BuildControl__control5() As System.Web.UI.HtmlControls.HtmlTableCell
            Dim __ctrl As New System.Web.UI.HtmlControls.HtmlTableCell("td")
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldName")
            Dim __label As TCAdmin.SDK.Web.UI.Label
            Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                "))
            __label = Me.__BuildControlLabelTheme()
            __parser.AddParsedSubObject(__label)
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                            "))
            Return __ctrl
        End Function

        Private Function __BuildControlDropDownListTheme() As TCAdmin.SDK.Web.UI.DropDownList
            Dim __ctrl As New TCAdmin.SDK.Web.UI.DropDownList()
            Me.DropDownListTheme = __ctrl
            __ctrl.SkinID = "DropDownList"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "DropDownListTheme"
            ' Unlike the language list this one never posts back: the browser loads the current
            ' page again with a theme query parameter, e.g. choosing a value Dark requests
            ' ?theme=Dark.
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("onchange", "window.location.href='?theme='+this.value;")
            Return __ctrl
        End Function

        Private Function __BuildControl__control6() As System.Web.UI.HtmlControls.HtmlTableCell
            Dim __ctrl As New System.Web.UI.HtmlControls.HtmlTableCell("td")
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldValue")
            Dim __list As TCAdmin.SDK.Web.UI.DropDownList
            Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                "))
            __list = Me.__BuildControlDropDownListTheme()
            __parser.AddParsedSubObject(__list)
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                            "))
            Return __ctrl
        End Function

        ''' <summary>
        ''' The name cell is added before the value cell, and that order gives the left-to-right
        ''' column order in the rendered row.
        ''' </summary>
        Private Sub __BuildControl__control4(ByVal __ctrl As System.Web.UI.HtmlControls.HtmlTableCellCollection)
            Dim __nameCell As System.Web.UI.HtmlControls.HtmlTableCell = Me.__BuildControl__control5()
            __ctrl.Add(__nameCell)
            Dim __valueCell As System.Web.UI.HtmlControls.HtmlTableCell = Me.__BuildControl__control6()
            __ctrl.Add(__valueCell)
        End Sub

        ''' <summary>
        ''' Stored in TRThemes so the label and drop-down of the theme row can be reached together
        ''' as one row.
        ''' </summary>
        Private Function __BuildControlTRThemes() As System.Web.UI.HtmlControls.HtmlTableRow
            Dim __ctrl As New System.Web.UI.HtmlControls.HtmlTableRow()
            Me.TRThemes = __ctrl
            __ctrl.ID = "TRThemes"
            Me.__BuildControl__control4(__ctrl.Cells)
            Return __ctrl
        End Function

        Private Function __BuildControlCheckBoxRememberMe() As TCAdmin.SDK.Web.UI.CheckBox
            Dim __ctrl As New TCAdmin.SDK.Web.UI.CheckBox()
            Me.CheckBoxRememberMe = __ctrl
            __ctrl.SkinID = "CheckBox"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "CheckBoxRememberMe"
            __ctrl.Text = "Remember Me"
            Return __ctrl
        End Function

        ''' <summary>
        ''' Created empty; anything shown inside it must be added at run time through the
        ''' PlaceHolderBuiltInCaptchaImage field.
        ''' </summary>
        Private Function __BuildControlPlaceHolderBuiltInCaptchaImage() As TCAdmin.SDK.Web.UI.PlaceHolder
            Dim __ctrl As New TCAdmin.SDK.Web.UI.PlaceHolder()
            Me.PlaceHolderBuiltInCaptchaImage = __ctrl
            __ctrl.ID = "PlaceHolderBuiltInCaptchaImage"
            Return __ctrl
        End Function

        Private Function __BuildControlLabelBuiltInCaptchaCode() As TCAdmin.SDK.Web.UI.Label
            Dim __ctrl As New TCAdmin.SDK.Web.UI.Label()
            Me.LabelBuiltInCaptchaCode = __ctrl
            __ctrl.SkinID = "Label"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "LabelBuiltInCaptchaCode"
            __ctrl.Text = "Code:"
            Return __ctrl
        End Function

        Private Function __BuildControlTextBoxBuiltInCaptchaCode() As TCAdmin.SDK.Web.UI.TextBox
            Dim __ctrl As New TCAdmin.SDK.Web.UI.TextBox()
            Me.TextBoxBuiltInCaptchaCode = __ctrl
            __ctrl.SkinID = "TextBox"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "TextBoxBuiltInCaptchaCode"
            ' Stops the browser from offering previously typed codes in the captcha field.
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("autocomplete", "off")
            Return __ctrl
        End Function

        Private Function __BuildControlPlaceHolderBuiltInCaptcha() As TCAdmin.SDK.Web.UI.PlaceHolder
            Dim __ctrl As New TCAdmin.SDK.Web.UI.PlaceHolder()
            Me.PlaceHolderBuiltInCaptcha = __ctrl
            __ctrl.ID = "PlaceHolderBuiltInCaptcha"
            ' An invisible control renders neither itself nor its children, so both captcha rows,
            ' including the image and code box, stay out of the page until Visible is set to True.
            __ctrl.Visible = False
            Dim __image As TCAdmin.SDK.Web.UI.PlaceHolder
            Dim __label As TCAdmin.SDK.Web.UI.Label
            Dim __textBox As TCAdmin.SDK.Web.UI.TextBox
            Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
            ' The first row pairs an empty name cell with the image placeholder; the second pairs
            ' the Code label with its text box.
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        <tr>" & vbCrLf & "                            <td class=""FieldName""></td>" & vbCrLf & "                            <td class=""FieldValue"">" & vbCrLf & "                                "))
            __image = Me.__BuildControlPlaceHolderBuiltInCaptchaImage()
            __parser.AddParsedSubObject(__image)
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                        </tr>" & vbCrLf & "                        <tr>" & vbCrLf & "                            <td class=""FieldName"">" & vbCrLf & "                                "))
            __label = Me.__BuildControlLabelBuiltInCaptchaCode()
            __parser.AddParsedSubObject(__label)
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                            <td class=""FieldValue"">" & vbCrLf & "                                "))
            __textBox = Me.__BuildControlTextBoxBuiltInCaptchaCode()
            __parser.AddParsedSubObject(__textBox)
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                        </tr>" & vbCrLf))
            Return __ctrl
        End Function

        ''' <summary>
        ''' The reCAPTCHA API script looks for elements with the g-recaptcha class and draws the
        ''' widget inside them.
        ''' </summary>
        Private Function __BuildControlrecaptcha() As System.Web.UI.HtmlControls.HtmlGenericControl
            Dim __ctrl As New System.Web.UI.HtmlControls.HtmlGenericControl("div")
            Me.recaptcha = __ctrl
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "g-recaptcha")
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "display:inline-block;")
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("data-sitekey", "")
            __ctrl.ID = "recaptcha"
            Return __ctrl
        End Function

        Private Function __BuildControlPlaceHolderReCaptcha() As TCAdmin.SDK.Web.UI.PlaceHolder
            Dim __ctrl As New TCAdmin.SDK.Web.UI.PlaceHolder()
            Me.PlaceHolderReCaptcha = __ctrl
            __ctrl.ID = "PlaceHolderReCaptcha"
            ' The script tag for the reCAPTCHA API sits inside this placeholder's literal, so the
            ' script is loaded only when the placeholder is made visible.
            __ctrl.Visible = False
            Dim __div As System.Web.UI.HtmlControls.HtmlGenericControl
            Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        <tr>" & vbCrLf & "                            <td colspan=""2"" class=""Centered"">" & vbCrLf & "                                <script src='https://www.google.com/recaptcha/api.js'></script>" & vbCrLf & "                                "))
            __div = Me.__BuildControlrecaptcha()
            __parser.AddParsedSubObject(__div)
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                        </tr>" & vbCrLf))
            Return __ctrl
        End Function

        Private Function __BuildControlButtonLogin() As TCAdmin.SDK.Web.UI.Button
            Dim __ctrl As New TCAdmin.SDK.Web.UI.Button()
            Me.ButtonLogin = __ctrl
            __ctrl.SkinID = "NormalButton"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "ButtonLogin"
            __ctrl.Text = "Login"
            __ctrl.DefaultButton = True
            Return __ctrl
        End Function

        ''' <summary>
        ''' Starts with only a whitespace literal as content; no message text is set here.
        ''' </summary>
        Private Function __BuildControlMessage1() As TCAdmin.SDK.Web.UI.Message
            Dim __ctrl As New TCAdmin.SDK.Web.UI.Message()
            Me.Message1 = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "Message1"
            Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                "))
            Return __ctrl
        End Function

        Private Function __BuildControlLabelJavascriptRequired() As TCAdmin.SDK.Web.UI.Label
            Dim __ctrl As New TCAdmin.SDK.Web.UI.Label()
            Me.LabelJavascriptRequired = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            ' Assigned after the skin is applied, so this class wins over any CssClass the skin
            ' sets.
            __ctrl.CssClass = "TCAdmin_ErrorLabel"
            __ctrl.ID = "LabelJavascriptRequired"
            __ctrl.Text = "JavaScript is disabled on your browser. Please, enable JavaScript and refresh this page."
            Return __ctrl
        End Function

        Private Function __BuildControlHyperLinkPasswordRecovery() As TCAdmin.SDK.Web.UI.HyperLink
            Dim __ctrl As New TCAdmin.SDK.Web.UI.HyperLink()
            Me.HyperLinkPasswordRecovery = __ctrl
            __ctrl.SkinID = "HyperLinkCommand"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "HyperLinkPasswordRecovery"
            ' The leading ~ is resolved against the application root when the link renders, so the
            ' link works wherever the application is mounted.
            __ctrl.NavigateUrl = "~/Interface/Base/PasswordRecovery.aspx"
            __ctrl.Text = "[ Forgot your password? ]"
            Return __ctrl
        End Function

        ''' <summary>
        ''' The order of the AddParsedSubObject calls below is the output order: each literal opens
        ''' or closes table markup around the next control, so moving one call without its
        ''' neighbouring literals breaks the table structure.
        ''' </summary>
        Private Function __BuildControlPanelLogin() As TCAdmin.SDK.Web.UI.Panel
            Dim __ctrl As New TCAdmin.SDK.Web.UI.Panel()
            Me.PanelLogin = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "PanelLogin"
            __ctrl.CssClass = "TCAdmin_LoginContainer"
            Dim __labelLoginTitle As TCAdmin.SDK.Web.UI.Label
            Dim __checkBoxRememberMe As TCAdmin.SDK.Web.UI.CheckBox
            Dim __builtInCaptcha, __reCaptcha As TCAdmin.SDK.Web.UI.PlaceHolder
            Dim __buttonLogin As TCAdmin.SDK.Web.UI.Button
            Dim __message As TCAdmin.SDK.Web.UI.Message
            Dim __labelJavascriptRequired As TCAdmin.SDK.Web.UI.Label
            Dim __hyperLinkPasswordRecovery As TCAdmin.SDK.Web.UI.HyperLink
            Dim __labelUserId As TCAdmin.SDK.Web.UI.Label
            Dim __textBoxUserId As TCAdmin.SDK.Web.UI.TextBox
            Dim __labelPassword As TCAdmin.SDK.Web.UI.Label
            Dim __textBoxPassword As TCAdmin.SDK.Web.UI.TextBox
            Dim __labelLanguage As TCAdmin.SDK.Web.UI.Label
            Dim __dropDownListLanguages As TCAdmin.SDK.Web.UI.DropDownList
            Dim __rowAboveThemes, __rowThemes As System.Web.UI.HtmlControls.HtmlTableRow
            Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
            ' Opens the fixed-width table and the header cell that holds the login title.
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        <table border=""0"" width=""350"" cellpadding=""0"" cellspacing=""0"" align=""center"">" & vbCrLf & "            <tr>" & vbCrLf & "                <td class=""HeaderPanelLeft""></td>" & vbCrLf & "                <td class=""HeaderPanel"">"))
            __labelLoginTitle = Me.__BuildControlLabelLoginTitle()
            __parser.AddParsedSubObject(__labelLoginTitle)
            ' Larger static fragments come from the shared string resource by position and size
            ' instead of inline strings, so these arguments must match that resource exactly.
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(7097, 774, True))
            __labelUserId = Me.__BuildControlLabelUserId()
            __parser.AddParsedSubObject(__labelUserId)
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                            <td class=""FieldValue"">" & vbCrLf & "                                "))
            __textBoxUserId = Me.__BuildControlTextBoxUserId()
            __parser.AddParsedSubObject(__textBoxUserId)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(7871, 322, True))
            __labelPassword = Me.__BuildControlLabelPassword()
            __parser.AddParsedSubObject(__labelPassword)
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                            <td class=""FieldValue"">" & vbCrLf & "                                "))
            __textBoxPassword = Me.__BuildControlTextBoxPassword()
            __parser.AddParsedSubObject(__textBoxPassword)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(8193, 322, True))
            __labelLanguage = Me.__BuildControlLabelLanguage()
            __parser.AddParsedSubObject(__labelLanguage)
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                            <td class=""FieldValue"">" & vbCrLf & "                                "))
            __dropDownListLanguages = Me.__BuildControlDropDownListLanguages()
            __parser.AddParsedSubObject(__dropDownListLanguages)
            ' Closes the language row; the spacer and theme rows that follow are server controls,
            ' not literal markup.
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                        </tr>" & vbCrLf & "                        "))
            __rowAboveThemes = Me.__BuildControlTRAboveThemes()
            __parser.AddParsedSubObject(__rowAboveThemes)
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        "))
            __rowThemes = Me.__BuildControlTRThemes()
            __parser.AddParsedSubObject(__rowThemes)
            ' The fragment that follows the theme row wraps the Remember Me check box in its own
            ' row.
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(8515, 344, True))
            __checkBoxRememberMe = Me.__BuildControlCheckBoxRememberMe()
            __parser.AddParsedSubObject(__checkBoxRememberMe)
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                        </tr>" & vbCrLf))
            ' Both captcha placeholders are inserted between table rows and are hidden by default,
            ' so the form shows neither captcha unless one is switched on.
            __builtInCaptcha = Me.__BuildControlPlaceHolderBuiltInCaptcha()
            __parser.AddParsedSubObject(__builtInCaptcha)
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf))
            __reCaptcha = Me.__BuildControlPlaceHolderReCaptcha()
            __parser.AddParsedSubObject(__reCaptcha)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(8859, 287, True))
            ' The Login button follows a resource fragment and is followed by another; those
            ' fragments provide its surrounding markup.
            __buttonLogin = Me.__BuildControlButtonLogin()
            __parser.AddParsedSubObject(__buttonLogin)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(9146, 339, True))
            __message = Me.__BuildControlMessage1()
            __parser.AddParsedSubObject(__message)
            ' The JavaScript warning sits in a div with class no_js; whether it shows depends on
            ' the page's styles and scripts.
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                <div class=""no_js"">"))
            __labelJavascriptRequired = Me.__BuildControlLabelJavascriptRequired()
            __parser.AddParsedSubObject(__labelJavascriptRequired)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(9485, 339, True))
            __hyperLinkPasswordRecovery = Me.__BuildControlHyperLinkPasswordRecovery()
            __parser.AddParsedSubObject(__hyperLinkPasswordRecovery)
            ' The last fragment closes the remaining table markup opened at the top of the panel.
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(9824, 584, True))
            Return __ctrl
        End Function

        ''' <summary>
        ''' Adds the panel as the only child of this control and installs the render delegate, which
        ''' is why the render method can reach the panel as Controls(0).
        ''' </summary>
        Private Sub __BuildControlTree(ByVal __ctrl As interface_base_usercontrols_login_ascx)
            Dim __panel As TCAdmin.SDK.Web.UI.Panel = Me.__BuildControlPanelLogin()
            Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
            __parser.AddParsedSubObject(__panel)
            ' With a render delegate set, this control's rendering runs __Render__control1 instead
            ' of the default rendering of its children.
            __ctrl.SetRenderMethodDelegate(New System.Web.UI.RenderMethod(AddressOf Me.__Render__control1))
        End Sub

        Private Sub __Render__control1(ByVal __w As System.Web.UI.HtmlTextWriter, ByVal parameterContainer As System.Web.UI.Control)
            ' Index 0 is the panel added in __BuildControlTree; since it is the only child,
            ' rendering it writes out the entire login form.
            parameterContainer.Controls(0).RenderControl(__w)
            __w.Write(vbCrLf & vbCrLf & "        ")
            ' The script is written only on a first request, not a postback, and only under Mono
            ' 4.0 or later; e.g. Mono 3.12, or any postback, skips it.
            If Not Me.IsPostBack AndAlso TCAdmin.SDK.Utility.IsMonoEnvironment() AndAlso TCAdmin.SDK.Utility.GetMonoVersion() >= New System.Version("4.0") Then
                Me.Response.Write("<script>")
                ' A language cookie is created only when the browser sent none and the list has a
                ' selected value; JavaScriptStringEncode escapes quotes so the value stays inside
                ' the single-quoted argument.
                If Me.Request.Cookies("__TCAdmin2Language") Is Nothing AndAlso Me.DropDownListLanguages.SelectedValue IsNot Nothing Then
                    Me.Response.Write(String.Format("createCookie('__TCAdmin2Language', '{0}');", System.Web.HttpUtility.JavaScriptStringEncode(Me.DropDownListLanguages.SelectedValue)))
                End If
                ' Three cases for the theme cookie: an existing cookie is written again with its
                ' own value, otherwise the list selection is used, otherwise the selected theme
                ' from the SDK.
                If Me.Request.Cookies("__TCAdmin2Theme") Is Nothing Then
                    If Me.DropDownListTheme.SelectedValue IsNot Nothing Then
                        Me.Response.Write(String.Format("createCookie('__TCAdmin2Theme', '{0}');", System.Web.HttpUtility.JavaScriptStringEncode(Me.DropDownListTheme.SelectedValue)))
                    Else
                        ' A custom theme id is preferred; if it is null or empty, the selected
                        ' system theme's name is used instead.
                        Dim themeName As String = TCAdmin.SDK.Web.Theme.GetSelectedCustomThemeFullId()
                        If String.IsNullOrEmpty(themeName) Then
                            themeName = TCAdmin.SDK.Web.Theme.GetSelectedSystemThemeInfo().Name
                        End If
                        Me.Response.Write(String.Format("createCookie('__TCAdmin2Theme', '{0}');", System.Web.HttpUtility.JavaScriptStringEncode(themeName)))
                    End If
                Else
                    ' Echoes the value the browser already sent back through createCookie, so the
                    ' cookie is set again with its current value.
                    Me.Response.Write(String.Format("createCookie('__TCAdmin2Theme', '{0}');", System.Web.HttpUtility.JavaScriptStringEncode(Me.Request.Cookies("__TCAdmin2Theme").Value)))
                End If
                ' Every branch of the theme check writes a createCookie call, so the script block
                ' always holds at least one call, even when the language cookie is skipped.
                Me.Response.Write("</script>")
            End If
        End Sub

        ''' <summary>
        ''' Base initialization runs first; the string resource pointer must then be set before the
        ''' tree is built, because the panel builder's resource-based literals read from it.
        ''' </summary>
        Protected Overrides Sub FrameworkInitialize()
            MyBase.FrameworkInitialize()
            Me.SetStringResourcePointer(__stringResource, 0)
            Me.__BuildControlTree(Me)
        End Sub
    End Class
End Namespace
