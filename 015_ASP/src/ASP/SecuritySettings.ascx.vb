Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports Telerik.Web.UI
Imports TCAdmin.SDK.Web.UI


Namespace ASP
''' <summary>
''' Builds the whole control tree for the security settings screen in code. Members it assigns, such
''' as TextBoxAllowedIps and PlaceHolderBans, are not declared here and belong to
''' Global.Web.Base.SecuritySettings1, which reads and sets them. Nothing in this class loads or
''' saves any setting.
''' </summary>
<System.Runtime.CompilerServices.CompilerGlobalScope()>
Public Class interface_base_usercontrols_securitysettings_ascx
    Inherits Global.Web.Base.SecuritySettings1

    ''' <summary>
    ''' Shared by every instance in the app domain. It turns True once the first constructor has
    ''' stored the resource, and nothing in this class sets it back to False.
    ''' </summary>
    Private Shared __initialized As Boolean

    ''' <summary>
    ''' Typed as Object because this class only hands it back to SetStringResourcePointer and never
    ''' reads it. Every offset passed to CreateResourceBasedLiteralControl below points into this
    ''' one resource.
    ''' </summary>
    Private Shared __stringResource As Object

    ''' <summary>
    ''' The constructor only sets the virtual path and loads the shared resource. The control tree
    ''' is built later, in FrameworkInitialize, so a new instance has no children until that runs.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Public Sub New()
        MyBase.New()
        ' Relative URLs that the control resolves are based on this path, so it has to match where
        ' the .ascx file lives.
        Me.AppRelativeVirtualPath = "~/Interface/Base/UserControls/SecuritySettings.ascx"
        ' Both __initialized and __stringResource are Shared. Only the first instance of this
        ' control in the app domain reads the resource, and every later instance reuses that
        ' object through the pointer set in FrameworkInitialize.
        If Not __initialized Then
            ' ReadStringResource returns the string resource tied to this control's type. Keeping
            ' it in a Shared field means later instances skip the read.
            __stringResource = Me.ReadStringResource()
            ' The flag is set only after the read returns. If ReadStringResource throws, the flag
            ' stays False and the next instance tries the read again.
            __initialized = True
        End If
    End Sub

    ''' <summary>
    ''' CType throws InvalidCastException if the profile is not a DefaultProfile. The cast happens
    ''' only when this property is read.
    ''' </summary>
    Protected ReadOnly Property Profile() As Global.System.Web.Profile.DefaultProfile
        Get
            Return CType(Me.Context.Profile, Global.System.Web.Profile.DefaultProfile)
        End Get
    End Property

    ''' <summary>
    ''' With False, handlers are not bound by name. A Page_Load or Page_Init method in the base
    ''' class runs only when it is attached explicitly, for example with a Handles clause.
    ''' </summary>
    Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
        Get
            Return False
        End Get
    End Property

    ''' <summary>
    ''' The application instance must be a Global_asax, or reading this property throws.
    ''' </summary>
    Protected ReadOnly Property ApplicationInstance() As Global_asax
        Get
            Return CType(Me.Context.ApplicationInstance, Global_asax)
        End Get
    End Property

    ''' <summary>
    ''' Builds the lone tab for the strip. It is called only from
    ''' __BuildControlRadTabStripSecurityTabs, which adds the returned tab to the strip's Tabs
    ''' collection.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTabPasswordSettings() As Global.Telerik.Web.UI.RadTab
        Dim __ctrl As Global.Telerik.Web.UI.RadTab = New Global.Telerik.Web.UI.RadTab()
        ' The member is assigned before anything else, so the base class works with the same
        ' instance that is placed in the tree.
        Me.TabPasswordSettings = __ctrl
        ' The skin is applied before Text and PageViewID are set, so those two values win over
        ' anything a default RadTab skin sets.
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.Text = "Password Settings"
        ' This must match the ID set in __BuildControlPageViewPasswordSettings; that is how the
        ' tab finds its page view.
        __ctrl.PageViewID = "PageViewPasswordSettings"
        ' The tab gets its ID through the attribute accessor here instead of the ID property that
        ' the other controls use.
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("ID", "TabPasswordSettings")
        ' The only tab starts hidden. The strip still selects index 0, and the page view keeps
        ' showing because it is marked Selected itself.
        __ctrl.Visible = False
        Return __ctrl
    End Function

    ''' <summary>
    ''' Fills the Tabs collection handed in by __BuildControlRadTabStripSecurity. It returns nothing
    ''' because the collection already belongs to the strip.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControlRadTabStripSecurityTabs(ByVal __ctrl As Global.Telerik.Web.UI.RadTabCollection)
        ' There is only one tab, paired with the single page view in RadMultiPageSecurity. Adding
        ' a tab needs a matching page view.
        Dim __ctrl1 As Global.Telerik.Web.UI.RadTab = Me.__BuildControlTabPasswordSettings()
        ' Adding the tab to the collection is what places it in the strip. Apart from that, only
        ' the TabPasswordSettings member holds it.
        __ctrl.Add(__ctrl1)
    End Sub

    ''' <summary>
    ''' Builds the tab strip and returns it to __BuildControlPanelContainer, which puts it first
    ''' inside the header div, ahead of the toolbar.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadTabStripSecurity() As Global.Telerik.Web.UI.RadTabStrip
        Dim __ctrl As Global.Telerik.Web.UI.RadTabStrip = New Global.Telerik.Web.UI.RadTabStrip()
        Me.RadTabStripSecurity = __ctrl
        ' The skin is looked up by SkinID when ApplyStyleSheetSkin runs, so SkinID has to be set
        ' before that call. Values set after the call, such as ID, Text and ToolTip, override
        ' whatever the skin sets.
        __ctrl.SkinID = "RadTabStrip"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "RadTabStripSecurity"
        ' This must match the ID set in __BuildControlRadMultiPageSecurity; the tab strip switches
        ' page views inside that multipage.
        __ctrl.MultiPageID = "RadMultiPageSecurity"
        ' The index is set while Tabs is still empty. The one tab added next takes position 0, so
        ' both refer to the same tab.
        __ctrl.SelectedIndex = 0
        Me.__BuildControlRadTabStripSecurityTabs(__ctrl.Tabs)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Creates the nested toolbar user control and returns it to __BuildControlPanelContainer,
    ''' which places it right after the tab strip in the header div.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTabToolBar1() As interface_base_usercontrols_tabtoolbar_ascx
        Dim __ctrl As interface_base_usercontrols_tabtoolbar_ascx = New interface_base_usercontrols_tabtoolbar_ascx()
        Me.TabToolBar1 = __ctrl
        ' A user control created with New has no children yet. InitializeAsUserControl builds its
        ' own control tree and ties it to this page.
        __ctrl.InitializeAsUserControl(Me.Page)
        ' The ID is assigned after InitializeAsUserControl, so the toolbar's own children already
        ' exist when it gets its name in this control's naming scope.
        __ctrl.ID = "TabToolBar1"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the first field in the settings table. __BuildControlPanelPageviewContainer adds it
    ''' right after the first resource chunk at 6249.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlCheckBoxDecryptablePasswords() As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.CheckBox = New Global.TCAdmin.SDK.Web.UI.CheckBox()
        Me.CheckBoxDecryptablePasswords = __ctrl
        __ctrl.SkinID = "CheckBox"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "CheckBoxDecryptablePasswords"
        __ctrl.Text = "Enable decryptable passwords"
        ' Nothing here sets Checked, so the box starts unchecked. Per its tooltip, unchecked means
        ' only a salted hash of each password is kept.
        __ctrl.ToolTip = "If disabled, only a salted hash of the password is saved."
        Return __ctrl
    End Function

    ''' <summary>
    ''' Caption for the SSL row. The literals around it have no whitespace inside the FieldName
    ''' cell, so the label sits flush in that cell.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelSslAccess() As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Label = New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelSslAccess = __ctrl
        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelSslAccess"
        __ctrl.Text = "SSL Access:"
        ' View state is off. The fixed text is rebuilt on every request anyway, but any Text set
        ' from code at runtime is lost on postback unless it is set again on each request.
        __ctrl.EnableViewState = False
        Return __ctrl
    End Function

    ''' <summary>
    ''' First of three SSL choices. All three are added to the same FieldValue cell, one after
    ''' another, with only line-break literals between them.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadioButtonSslNone() As Global.TCAdmin.SDK.Web.UI.RadioButton
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.RadioButton = New Global.TCAdmin.SDK.Web.UI.RadioButton()
        Me.RadioButtonSslNone = __ctrl
        __ctrl.SkinID = "RadioButton"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "RadioButtonSslNone"
        ' The shared GroupName makes the three SSL options one radio set. None is checked here, so
        ' the set renders with nothing selected unless the base class checks one.
        __ctrl.GroupName = "SslAccess"
        __ctrl.Text = "Disabled"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Second SSL choice, using the same SslAccess group. Its tooltip says it depends on a secure
    ''' web port being enabled on Linux; nothing in this class checks that port.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadioButtonSslLogins() As Global.TCAdmin.SDK.Web.UI.RadioButton
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.RadioButton = New Global.TCAdmin.SDK.Web.UI.RadioButton()
        Me.RadioButtonSslLogins = __ctrl
        __ctrl.SkinID = "RadioButton"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "RadioButtonSslLogins"
        __ctrl.GroupName = "SslAccess"
        __ctrl.Text = "Secure logins"
        __ctrl.ToolTip = "Forces users to login securely. On Linux this will work only if you uncommented the secure web port in tcadmin-config."
        Return __ctrl
    End Function

    ''' <summary>
    ''' Third SSL choice. It covers every page, while Secure logins covers logins only, going by the
    ''' two tooltips.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadioButtonSslFull() As Global.TCAdmin.SDK.Web.UI.RadioButton
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.RadioButton = New Global.TCAdmin.SDK.Web.UI.RadioButton()
        Me.RadioButtonSslFull = __ctrl
        __ctrl.SkinID = "RadioButton"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "RadioButtonSslFull"
        __ctrl.GroupName = "SslAccess"
        __ctrl.Text = "All pages"
        __ctrl.ToolTip = "Forces users to view all pages securely. On Linux this will work only if you uncommented the secure web port in tcadmin-config."
        Return __ctrl
    End Function

    ''' <summary>
    ''' Caption for the captcha row. The three captcha radio buttons share the FieldValue cell next
    ''' to it.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelCaptcha() As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Label = New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelCaptcha = __ctrl
        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelCaptcha"
        __ctrl.Text = "Captcha:"
        __ctrl.EnableViewState = False
        Return __ctrl
    End Function

    ''' <summary>
    ''' Default captcha choice. GroupName, Checked and AutoPostBack are all set after
    ''' ApplyStyleSheetSkin, so a RadioButton skin cannot override them.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadioButtonDisabled() As Global.TCAdmin.SDK.Web.UI.RadioButton
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.RadioButton = New Global.TCAdmin.SDK.Web.UI.RadioButton()
        Me.RadioButtonDisabled = __ctrl
        __ctrl.SkinID = "RadioButton"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "RadioButtonDisabled"
        __ctrl.Text = "Disabled"
        __ctrl.ToolTip = "Disable captcha at login and password recovery."
        __ctrl.GroupName = "Captcha"
        ' The captcha set starts on Disabled. The three options share GroupName "Captcha", so the
        ' browser keeps only one of them selected.
        __ctrl.Checked = True
        ' AutoPostBack posts the form as soon as the selected captcha option changes. The SSL
        ' options do not do this.
        __ctrl.AutoPostBack = True
        Return __ctrl
    End Function

    ''' <summary>
    ''' Built-in option in the Captcha group. The reCAPTCHA key rows stay hidden with it, unless
    ''' something sets Visible on PlaceHolderReCaptcha.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadioButtonEnableBuiltInCaptcha() As Global.TCAdmin.SDK.Web.UI.RadioButton
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.RadioButton = New Global.TCAdmin.SDK.Web.UI.RadioButton()
        Me.RadioButtonEnableBuiltInCaptcha = __ctrl
        __ctrl.SkinID = "RadioButton"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "RadioButtonEnableBuiltInCaptcha"
        __ctrl.Text = "Built-in captcha"
        __ctrl.ToolTip = "Enable the default captcha at login and password recovery. on Linux the msttcorefonts package is required."
        __ctrl.GroupName = "Captcha"
        ' Each captcha option posts back when chosen, so every change of the captcha choice costs
        ' a round trip to the server.
        __ctrl.AutoPostBack = True
        Return __ctrl
    End Function

    ''' <summary>
    ''' Third captcha option. Its site key and private key fields live in PlaceHolderReCaptcha,
    ''' which is built separately and starts hidden.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadioButtonEnableReCaptcha() As Global.TCAdmin.SDK.Web.UI.RadioButton
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.RadioButton = New Global.TCAdmin.SDK.Web.UI.RadioButton()
        Me.RadioButtonEnableReCaptcha = __ctrl
        __ctrl.SkinID = "RadioButton"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "RadioButtonEnableReCaptcha"
        __ctrl.Text = "ReCaptcha"
        __ctrl.ToolTip = "Enable recaptcha at login and password recovery."
        __ctrl.GroupName = "Captcha"
        __ctrl.AutoPostBack = True
        Return __ctrl
    End Function

    ''' <summary>
    ''' The caption reads "Site Key:" while the member name says public key. The box it labels is
    ''' TextBoxReCaptchaPublicKey.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelReCaptchaPublicKey() As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Label = New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelReCaptchaPublicKey = __ctrl
        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelReCaptchaPublicKey"
        __ctrl.Text = "Site Key:"
        __ctrl.EnableViewState = False
        Return __ctrl
    End Function

    ''' <summary>
    ''' Site key box inside PlaceHolderReCaptcha. It renders only when that placeholder is visible.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTextBoxReCaptchaPublicKey() As Global.TCAdmin.SDK.Web.UI.TextBox
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.TextBox = New Global.TCAdmin.SDK.Web.UI.TextBox()
        Me.TextBoxReCaptchaPublicKey = __ctrl
        __ctrl.SkinID = "TextBox"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "TextBoxReCaptchaPublicKey"
        ' The browser stops input at 50 characters, so a longer key would be cut short in the box.
        __ctrl.MaxLength = 50
        Return __ctrl
    End Function

    ''' <summary>
    ''' Caption for the private key row. Its FieldName cell is top aligned, so the caption stays at
    ''' the top when the reminder div below the box makes the row taller.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelReCaptchaPrivateKey() As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Label = New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelReCaptchaPrivateKey = __ctrl
        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelReCaptchaPrivateKey"
        __ctrl.Text = "Private Key:"
        __ctrl.EnableViewState = False
        Return __ctrl
    End Function

    ''' <summary>
    ''' Private key box with the same 50-character limit as the site key box. The reminder div
    ''' follows it in the same table cell.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTextBoxReCaptchaPrivateKey() As Global.TCAdmin.SDK.Web.UI.TextBox
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.TextBox = New Global.TCAdmin.SDK.Web.UI.TextBox()
        Me.TextBoxReCaptchaPrivateKey = __ctrl
        __ctrl.SkinID = "TextBox"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "TextBoxReCaptchaPrivateKey"
        __ctrl.MaxLength = 50
        Return __ctrl
    End Function

    ''' <summary>
    ''' Despite its member name, this label carries the reCAPTCHA registration link. It is placed
    ''' inside ReCaptchaReminder, not directly in a table cell.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelTeamSpeak3Reminder() As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Label = New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelTeamSpeak3Reminder = __ctrl
        ' No SkinID is set here, so ApplyStyleSheetSkin applies only the theme's default skin for
        ' this control type, if the theme has one.
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        ' Setting EnableViewState before ID, unlike the other labels, makes no difference here.
        ' All these assignments happen in FrameworkInitialize, before view state tracking starts.
        __ctrl.EnableViewState = False
        __ctrl.ID = "LabelTeamSpeak3Reminder"
        __ctrl.Text = "Register your website at <a href='https://www.google.com/recaptcha' target='_blank'>https://www.google.com/recaptcha</a>"
        ' Text holds an anchor tag that has to reach the browser as markup, so it must not be
        ' encoded.
        __ctrl.HtmlEncode = False
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds a server-side div so the reminder can be shown or hidden as one unit. It is added as
    ''' the last control child of PlaceHolderReCaptcha, after the private key box.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlReCaptchaReminder() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.ReCaptchaReminder = __ctrl
        ' HtmlGenericControl has no CssClass property, so the class goes through the attribute
        ' accessor and is written out as given.
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "StaticValidator")
        __ctrl.ID = "ReCaptchaReminder"
        Dim __ctrl1 As Global.TCAdmin.SDK.Web.UI.Label = Me.__BuildControlLabelTeamSpeak3Reminder()
        ' The label is added inside the div, so it is hidden or shown together with
        ' ReCaptchaReminder.
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(__ctrl1)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Groups the site key row, the private key row with its reminder, and a spacer row. A single
    ''' Visible flag then shows or hides the whole reCAPTCHA block.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPlaceHolderReCaptcha() As Global.TCAdmin.SDK.Web.UI.PlaceHolder
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.PlaceHolder = New Global.TCAdmin.SDK.Web.UI.PlaceHolder()
        Me.PlaceHolderReCaptcha = __ctrl
        __ctrl.ID = "PlaceHolderReCaptcha"
        ' The placeholder starts hidden, and a hidden placeholder renders none of its children.
        ' Its literals open and close whole table rows, so showing or hiding it keeps the table
        ' well formed. Any markup added inside must keep to row boundaries.
        __ctrl.Visible = False
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        ' The first literal opens the site key row and its FieldName cell, and the label added
        ' next lands inside that cell.
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                <tr>" & vbCrLf & "                    <td class=""FieldName"">" & vbCrLf & "                        "))
        Dim __ctrl1 As Global.TCAdmin.SDK.Web.UI.Label = Me.__BuildControlLabelReCaptchaPublicKey()
        __parser.AddParsedSubObject(__ctrl1)
        ' Closes the caption cell and opens the value cell for the site key box.
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                    <td class=""FieldValue"">" & vbCrLf & "                        "))
        Dim __ctrl2 As Global.TCAdmin.SDK.Web.UI.TextBox = Me.__BuildControlTextBoxReCaptchaPublicKey()
        __parser.AddParsedSubObject(__ctrl2)
        ' Closes the site key row and opens the private key row. The valign top on its caption
        ' cell keeps the label level with the box when the reminder adds height.
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "                <tr>" & vbCrLf & "                    <td class=""FieldName"" valign=""top"">" & vbCrLf & "                        "))
        Dim __ctrl3 As Global.TCAdmin.SDK.Web.UI.Label = Me.__BuildControlLabelReCaptchaPrivateKey()
        __parser.AddParsedSubObject(__ctrl3)
        ' Opens the value cell that will hold both the private key box and the reminder div.
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                    <td class=""FieldValue"">" & vbCrLf & "                        "))
        Dim __ctrl4 As Global.TCAdmin.SDK.Web.UI.TextBox = Me.__BuildControlTextBoxReCaptchaPrivateKey()
        __parser.AddParsedSubObject(__ctrl4)
        ' The reminder shares the private key box's cell and comes after it. As a div, it starts
        ' on its own line under the box by default.
        Dim __ctrl5 As Global.System.Web.UI.HtmlControls.HtmlGenericControl = Me.__BuildControlReCaptchaReminder()
        __parser.AddParsedSubObject(__ctrl5)
        ' Closes the private key row and adds an empty spacer row, so the placeholder's content
        ' ends on a row boundary.
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "                <tr>" & vbCrLf & "                    <td class=""TCAdmin_VerticalSpacer"" colspan=""2"">" & vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "                "))
        Return __ctrl
    End Function

    ''' <summary>
    ''' Caption for the first password rule row, which comes directly after the reCAPTCHA
    ''' placeholder in the table.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelMinPasswordLength() As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Label = New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelMinPasswordLength = __ctrl
        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelMinPasswordLength"
        __ctrl.Text = "Min Password Length:"
        __ctrl.EnableViewState = False
        Return __ctrl
    End Function

    ''' <summary>
    ''' Minimum password length box. Value is typed Nullable(Of Double), so the starting 1 is
    ''' written as the double 1.0R wrapped in a Nullable.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlNumericTextBoxMinPasswordLength() As Global.TCAdmin.SDK.Web.UI.NumericTextBox
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.NumericTextBox = New Global.TCAdmin.SDK.Web.UI.NumericTextBox()
        Me.NumericTextBoxMinPasswordLength = __ctrl
        ' All six numeric boxes in this control use the NumericTextBoxUInt skin, so a change to
        ' that skin affects all of them together.
        __ctrl.SkinID = "NumericTextBoxUInt"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "NumericTextBoxMinPasswordLength"
        ' These are the starting values before any saved settings are applied: 1 for the minimum
        ' length and 0 for each required character class.
        __ctrl.Value = New Global.System.Nullable(Of Double)(1.0R)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Heading for the three character-class rows. It sits between the resource chunks at 6610 and
    ''' 6902, not in a FieldName cell built by a literal here.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelRequiredCharacters() As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Label = New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelRequiredCharacters = __ctrl
        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelRequiredCharacters"
        __ctrl.EnableViewState = False
        __ctrl.Text = "Required Characters"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Caption for the uppercase count row. It follows the resource chunk at 6902, and an inline
    ''' literal then opens its value cell.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelUpperCaseChars() As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Label = New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelUpperCaseChars = __ctrl
        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelUpperCaseChars"
        __ctrl.Text = "Uppercase:"
        __ctrl.EnableViewState = False
        Return __ctrl
    End Function

    ''' <summary>
    ''' Uppercase count box. Starting at 0 means a fresh form requires no uppercase characters.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlNumericTextBoxUpperCaseChars() As Global.TCAdmin.SDK.Web.UI.NumericTextBox
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.NumericTextBox = New Global.TCAdmin.SDK.Web.UI.NumericTextBox()
        Me.NumericTextBoxUpperCaseChars = __ctrl
        __ctrl.SkinID = "NumericTextBoxUInt"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "NumericTextBoxUpperCaseChars"
        __ctrl.Value = New Global.System.Nullable(Of Double)(0.0R)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Caption for the digit count row.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelNumericChars() As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Label = New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelNumericChars = __ctrl
        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelNumericChars"
        __ctrl.Text = "Numeric:"
        __ctrl.EnableViewState = False
        Return __ctrl
    End Function

    ''' <summary>
    ''' Digit count box. Like the other two character-class boxes, it starts at 0.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlNumericTextBoxNumericChars() As Global.TCAdmin.SDK.Web.UI.NumericTextBox
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.NumericTextBox = New Global.TCAdmin.SDK.Web.UI.NumericTextBox()
        Me.NumericTextBoxNumericChars = __ctrl
        __ctrl.SkinID = "NumericTextBoxUInt"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "NumericTextBoxNumericChars"
        __ctrl.Value = New Global.System.Nullable(Of Double)(0.0R)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Caption for the count of non-alphanumeric characters.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelNonAlphaNumericChars() As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Label = New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelNonAlphaNumericChars = __ctrl
        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelNonAlphaNumericChars"
        __ctrl.Text = "Non-Alphanumeric:"
        __ctrl.EnableViewState = False
        Return __ctrl
    End Function

    ''' <summary>
    ''' Last of the three character-class boxes. Its row is followed by the two enforce-rule
    ''' checkboxes.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlNumericTextBoxNonAlphaNumericChars() As Global.TCAdmin.SDK.Web.UI.NumericTextBox
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.NumericTextBox = New Global.TCAdmin.SDK.Web.UI.NumericTextBox()
        Me.NumericTextBoxNonAlphaNumericChars = __ctrl
        __ctrl.SkinID = "NumericTextBoxUInt"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "NumericTextBoxNonAlphaNumericChars"
        __ctrl.Value = New Global.System.Nullable(Of Double)(0.0R)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Placed in a row whose caption cell is empty, so the checkbox text is its only label. It
    ''' starts unchecked.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlCheckBoxEnforcePasswordRulesAdmins() As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.CheckBox = New Global.TCAdmin.SDK.Web.UI.CheckBox()
        Me.CheckBoxEnforcePasswordRulesAdmins = __ctrl
        __ctrl.SkinID = "CheckBox"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "CheckBoxEnforcePasswordRulesAdmins"
        __ctrl.Text = "Enforce password rules on administrators and sub administrators"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Kept separate from the administrators box, so password rules can be enforced for users and
    ''' for administrators independently.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlCheckBoxEnforcePasswordRulesUsers() As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.CheckBox = New Global.TCAdmin.SDK.Web.UI.CheckBox()
        Me.CheckBoxEnforcePasswordRulesUsers = __ctrl
        __ctrl.SkinID = "CheckBox"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "CheckBoxEnforcePasswordRulesUsers"
        __ctrl.Text = "Enforce password rules on users"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Caption for the allowed IPs row. Its cell has the extra Top class, which sets it apart from
    ''' the other caption cells beside the multiline box.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelAllowedIps() As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Label = New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelAllowedIps = __ctrl
        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelAllowedIps"
        __ctrl.Text = "Allowed IPs and Hostnames:"
        __ctrl.EnableViewState = False
        Return __ctrl
    End Function

    ''' <summary>
    ''' Uses the TextArea skin, not TextBox. TextMode is set after ApplyStyleSheetSkin, so it stays
    ''' MultiLine whatever that skin sets.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTextBoxAllowedIps() As Global.TCAdmin.SDK.Web.UI.TextBox
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.TextBox = New Global.TCAdmin.SDK.Web.UI.TextBox()
        Me.TextBoxAllowedIps = __ctrl
        __ctrl.SkinID = "TextArea"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "TextBoxAllowedIps"
        __ctrl.TextMode = Global.System.Web.UI.WebControls.TextBoxMode.MultiLine
        ' The box is multiline because the tooltip asks for one entry per line; 1.2.3.* is the
        ' wildcard form it names.
        __ctrl.ToolTip = "Enter one IP or hostname per line. If you are locked out you can log in using the master server's browser or enter the command 'reset-allowed-ips' in the monitor console. Wildcards are supported. For example: 1.2.3.*"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Applies the allowed list to administrators. Sub administrators get their own box next, so
    ''' each role is switched on its own.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlCheckBoxEnforceAllowedIpsAdmins() As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.CheckBox = New Global.TCAdmin.SDK.Web.UI.CheckBox()
        Me.CheckBoxEnforceAllowedIpsAdmins = __ctrl
        __ctrl.SkinID = "CheckBox"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "CheckBoxEnforceAllowedIpsAdmins"
        __ctrl.Text = "Enforce IPs on administrators"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Second of the two allowed-IP checkboxes. Its row is the last one before the bans
    ''' placeholder.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlCheckBoxEnforceAllowedIpsSubAdmins() As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.CheckBox = New Global.TCAdmin.SDK.Web.UI.CheckBox()
        Me.CheckBoxEnforceAllowedIpsSubAdmins = __ctrl
        __ctrl.SkinID = "CheckBox"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "CheckBoxEnforceAllowedIpsSubAdmins"
        __ctrl.Text = "Enforce IPs on sub administrators"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Heading of the bans block. It sits in a centered cell that spans both table columns.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelBans() As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Label = New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelBans = __ctrl
        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelBans"
        __ctrl.EnableViewState = False
        __ctrl.Text = "Bans"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Caption for the max logins row. The resource chunk at 5966 comes right before it, between
    ''' the bans heading and this caption.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelMaxLogins() As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Label = New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelMaxLogins = __ctrl
        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelMaxLogins"
        __ctrl.Text = "Max Logins:"
        __ctrl.EnableViewState = False
        Return __ctrl
    End Function

    ''' <summary>
    ''' Max login attempts box inside PlaceHolderBans. It renders only when that placeholder is
    ''' visible.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlNumericTextBoxMaxLogins() As Global.TCAdmin.SDK.Web.UI.NumericTextBox
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.NumericTextBox = New Global.TCAdmin.SDK.Web.UI.NumericTextBox()
        Me.NumericTextBoxMaxLogins = __ctrl
        __ctrl.SkinID = "NumericTextBoxUInt"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "NumericTextBoxMaxLogins"
        __ctrl.Value = New Global.System.Nullable(Of Double)(0.0R)
        ' 0 is both the default here and, per the tooltip, the value that turns bans off, so a
        ' fresh form shows bans disabled.
        __ctrl.ToolTip = "The maximum login attempts before the IP is banned. Set to 0 to disable bans."
        Return __ctrl
    End Function

    ''' <summary>
    ''' Caption for the ban time row. The tooltip on the matching box measures this value in
    ''' minutes.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelBanTime() As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Label = New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelBanTime = __ctrl
        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelBanTime"
        __ctrl.Text = "Ban Time:"
        __ctrl.EnableViewState = False
        Return __ctrl
    End Function

    ''' <summary>
    ''' Ban length box. Going by the two tooltips: with Max Logins at 5 and Ban Time at 30, an IP
    ''' that uses up its 5 attempts is banned for 30 minutes.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlNumericTextBoxBanTime() As Global.TCAdmin.SDK.Web.UI.NumericTextBox
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.NumericTextBox = New Global.TCAdmin.SDK.Web.UI.NumericTextBox()
        Me.NumericTextBoxBanTime = __ctrl
        __ctrl.SkinID = "NumericTextBoxUInt"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "NumericTextBoxBanTime"
        __ctrl.Value = New Global.System.Nullable(Of Double)(0.0R)
        ' Per the tooltip, 0 means a permanent ban. If Max Logins is raised while this stays 0,
        ' bans never expire.
        __ctrl.ToolTip = "The ban time in minutes. Set to 0 for a permanent ban."
        Return __ctrl
    End Function

    ''' <summary>
    ''' Starts unchecked. Going by its text, it exempts entries of the allowed IPs list above from
    ''' bans.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlCheckBoxNeverBanAllowedIps() As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.CheckBox = New Global.TCAdmin.SDK.Web.UI.CheckBox()
        Me.CheckBoxNeverBanAllowedIps = __ctrl
        __ctrl.SkinID = "CheckBox"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "CheckBoxNeverBanAllowedIps"
        __ctrl.Text = "Never ban allowed IPs"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Last row of the bans block. The literal after it closes the row, so the placeholder ends on
    ''' a row boundary.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlCheckBoxShowLoginAttempts() As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.CheckBox = New Global.TCAdmin.SDK.Web.UI.CheckBox()
        Me.CheckBoxShowLoginAttempts = __ctrl
        __ctrl.SkinID = "CheckBox"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "CheckBoxShowLoginAttempts"
        __ctrl.Text = "Show login attempts message"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Groups the bans heading, max logins, ban time and the two ban checkboxes, so one Visible
    ''' flag shows or hides the whole block.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPlaceHolderBans() As Global.TCAdmin.SDK.Web.UI.PlaceHolder
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.PlaceHolder = New Global.TCAdmin.SDK.Web.UI.PlaceHolder()
        Me.PlaceHolderBans = __ctrl
        __ctrl.ID = "PlaceHolderBans"
        ' Like the ReCaptcha placeholder, this starts hidden. Its first literal opens a row and
        ' its last one closes a row, so toggling Visible never leaves a row half open.
        __ctrl.Visible = False
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        ' Opens with a spacer row and then a centered full-width row for the heading. The login
        ' notifications section in the panel opens the same way.
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                <tr>" & vbCrLf & "                    <td class=""TCAdmin_VerticalSpacer"" colspan=""2"">" & vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "                <tr>" & vbCrLf & "                    <td colspan=""2"" align=""center"">" & vbCrLf & "                        "))
        Dim __ctrl1 As Global.TCAdmin.SDK.Web.UI.Label = Me.__BuildControlLabelBans()
        __parser.AddParsedSubObject(__ctrl1)
        ' This chunk starts at 5966, before the 6249 chunk that the panel emits first. Resource
        ' order does not follow call order: the bans placeholder is built later, but its markup is
        ' stored earlier.
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(5966, 283, True))
        Dim __ctrl2 As Global.TCAdmin.SDK.Web.UI.Label = Me.__BuildControlLabelMaxLogins()
        __parser.AddParsedSubObject(__ctrl2)
        ' Closes the Max Logins caption cell and opens its value cell.
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                    <td class=""FieldValue"">" & vbCrLf & "                        "))
        Dim __ctrl3 As Global.TCAdmin.SDK.Web.UI.NumericTextBox = Me.__BuildControlNumericTextBoxMaxLogins()
        __parser.AddParsedSubObject(__ctrl3)
        ' Closes the max logins row and opens the ban time row.
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "                <tr>" & vbCrLf & "                    <td class=""FieldName"">" & vbCrLf & "                        "))
        Dim __ctrl4 As Global.TCAdmin.SDK.Web.UI.Label = Me.__BuildControlLabelBanTime()
        __parser.AddParsedSubObject(__ctrl4)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                    <td class=""FieldValue"">" & vbCrLf & "                        "))
        Dim __ctrl5 As Global.TCAdmin.SDK.Web.UI.NumericTextBox = Me.__BuildControlNumericTextBoxBanTime()
        __parser.AddParsedSubObject(__ctrl5)
        ' Opens a row with an empty caption cell. The Never ban allowed IPs checkbox text serves
        ' as that row's label.
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "                <tr>" & vbCrLf & "                    <td class=""FieldName""></td>" & vbCrLf & "                    <td class=""FieldValue"">" & vbCrLf & "                        "))
        Dim __ctrl6 As Global.TCAdmin.SDK.Web.UI.CheckBox = Me.__BuildControlCheckBoxNeverBanAllowedIps()
        __parser.AddParsedSubObject(__ctrl6)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "                <tr>" & vbCrLf & "                    <td class=""FieldName""></td>" & vbCrLf & "                    <td class=""FieldValue"">" & vbCrLf & "                        "))
        Dim __ctrl7 As Global.TCAdmin.SDK.Web.UI.CheckBox = Me.__BuildControlCheckBoxShowLoginAttempts()
        __parser.AddParsedSubObject(__ctrl7)
        ' Ends the last row with a line break and no open tag. The panel's next literal starts a
        ' new spacer row straight after it.
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf))
        Return __ctrl
    End Function

    ''' <summary>
    ''' Heading for the login notifications section. It is placed in the centered full-width cell
    ''' that the literal before it opens.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelLoginNotifications() As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Label = New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelLoginNotifications = __ctrl
        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelLoginNotifications"
        __ctrl.EnableViewState = False
        __ctrl.Text = "Login Notifications"
        Return __ctrl
    End Function

    ''' <summary>
    ''' First notification checkbox. The resource chunk at 7185 sits between the section heading and
    ''' this box.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlCheckBoxLoginNotificationAdmins() As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.CheckBox = New Global.TCAdmin.SDK.Web.UI.CheckBox()
        Me.CheckBoxLoginNotificationAdmins = __ctrl
        __ctrl.SkinID = "CheckBox"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "CheckBoxLoginNotificationAdmins"
        __ctrl.Text = "Send login notifications to admins"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Sub administrators are switched separately from administrators. The resource chunk at 7518
    ''' follows this box.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlCheckBoxLoginNotificationSubAdmins() As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.CheckBox = New Global.TCAdmin.SDK.Web.UI.CheckBox()
        Me.CheckBoxLoginNotificationSubAdmins = __ctrl
        __ctrl.SkinID = "CheckBox"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "CheckBoxLoginNotificationSubAdmins"
        __ctrl.Text = "Send login notifications to sub admins"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Heading for two-step verification. It sits between the resource chunks at 7518 and 7810.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelTwoStep() As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Label = New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelTwoStep = __ctrl
        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelTwoStep"
        __ctrl.EnableViewState = False
        __ctrl.Text = "Two-Step Verification"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Starts unchecked. Going by its text, it requires two-step verification of administrators.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlCheckBoxEnforceTwoStepAdmin() As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.CheckBox = New Global.TCAdmin.SDK.Web.UI.CheckBox()
        Me.CheckBoxEnforceTwoStepAdmin = __ctrl
        __ctrl.SkinID = "CheckBox"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "CheckBoxEnforceTwoStepAdmin"
        __ctrl.Text = "Enforce two-step verification on administrators"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Pairs with the administrator box and covers sub administrators. The chunk at 8143 comes
    ''' right after it.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlCheckBoxEnforceTwoStepSubAdmin() As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.CheckBox = New Global.TCAdmin.SDK.Web.UI.CheckBox()
        Me.CheckBoxEnforceTwoStepSubAdmin = __ctrl
        __ctrl.SkinID = "CheckBox"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "CheckBoxEnforceTwoStepSubAdmin"
        __ctrl.Text = "Enforce two-step verification on sub administrators"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Heading placed between the resource chunks at 8143 and 8435. Its text names the maintenance
    ''' section.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabel1() As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Label = New Global.TCAdmin.SDK.Web.UI.Label()
        Me.Label1 = __ctrl
        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "Label1"
        __ctrl.EnableViewState = False
        __ctrl.Text = "Maintenance Mode"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Per its tooltip, turning this on also logs out users who are already signed in, not only new
    ''' logins.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlCheckBoxMaintenanceModeWeb() As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.CheckBox = New Global.TCAdmin.SDK.Web.UI.CheckBox()
        Me.CheckBoxMaintenanceModeWeb = __ctrl
        __ctrl.SkinID = "CheckBox"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "CheckBoxMaintenanceModeWeb"
        __ctrl.Text = "Enable maintenance mode (web)"
        __ctrl.ToolTip = "Prevents users from logging in to the control panel and logs out existing users."
        Return __ctrl
    End Function

    ''' <summary>
    ''' Kept separate from the web switch, so FTP logins and the control panel can be put into
    ''' maintenance independently.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlCheckBoxMaintenanceModeFtp() As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.CheckBox = New Global.TCAdmin.SDK.Web.UI.CheckBox()
        Me.CheckBoxMaintenanceModeFtp = __ctrl
        __ctrl.SkinID = "CheckBox"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "CheckBoxMaintenanceModeFtp"
        __ctrl.Text = "Enable maintenance mode (FTP)"
        __ctrl.ToolTip = "Prevents users from logging in to FTP on all servers."
        Return __ctrl
    End Function

    ''' <summary>
    ''' Caption for the maintenance message row. The literals around it have no whitespace, so the
    ''' label sits flush in its cell.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelMaintenanceMessage() As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Label = New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelMaintenanceMessage = __ctrl
        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelMaintenanceMessage"
        __ctrl.Text = "Message:"
        __ctrl.EnableViewState = False
        Return __ctrl
    End Function

    ''' <summary>
    ''' Single-line box with no MaxLength, so the browser puts no length limit on the message.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTextBoxMaintenanceMessage() As Global.TCAdmin.SDK.Web.UI.TextBox
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.TextBox = New Global.TCAdmin.SDK.Web.UI.TextBox()
        Me.TextBoxMaintenanceMessage = __ctrl
        __ctrl.SkinID = "TextBox"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "TextBoxMaintenanceMessage"
        __ctrl.ToolTip = "The message shown to the user when the control panel is in maintenance mode."
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelMaintenanceRedirectUrl() As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Label = New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelMaintenanceRedirectUrl = __ctrl
        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelMaintenanceRedirectUrl"
        __ctrl.Text = "Redirect URL:"
        __ctrl.EnableViewState = False
        Return __ctrl
    End Function

    ''' <summary>
    ''' No MaxLength is set. Its only check is the validator built next, which finds this box by its
    ''' ID.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTextBoxMaintenanceRedirectUrl() As Global.TCAdmin.SDK.Web.UI.TextBox
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.TextBox = New Global.TCAdmin.SDK.Web.UI.TextBox()
        Me.TextBoxMaintenanceRedirectUrl = __ctrl
        __ctrl.SkinID = "TextBox"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "TextBoxMaintenanceRedirectUrl"
        __ctrl.ToolTip = "The URL where the user is redirected when maintenance mode is enabled."
        Return __ctrl
    End Function

    ''' <summary>
    ''' Checks the redirect URL against a pattern. ASP.NET skips this validator when the box is
    ''' empty, so a blank redirect URL passes.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRegularExpressionValidatorMaintenanceRedirectUrl() As Global.TCAdmin.SDK.Web.UI.RegularExpressionValidator
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.RegularExpressionValidator = New Global.TCAdmin.SDK.Web.UI.RegularExpressionValidator()
        Me.RegularExpressionValidatorMaintenanceRedirectUrl = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "RegularExpressionValidatorMaintenanceRedirectUrl"
        ' This must equal the ID set in __BuildControlTextBoxMaintenanceRedirectUrl. The validator
        ' finds its target by that ID within the same naming container.
        __ctrl.ControlToValidate = "TextBoxMaintenanceRedirectUrl"
        ' Dynamic display takes no layout space while the value is valid, so the surrounding
        ' Validator div stays empty until an error shows.
        __ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.Dynamic
        __ctrl.ValidationExpression = "(http|https):\/\/(\w+:{0,1}\w*@)?(\S+)(:[0-9]+)?(\/|\/([\w#!:.?+=&%@!\-\/]))?"
        ' On submit, only a postback control or Validate call that names the "Security" group runs
        ' this check. A button in another group leaves the redirect URL unchecked.
        __ctrl.ValidationGroup = "Security"
        ' The ErrorMessage is also the text a ValidationSummary in the Security group would list
        ' for this failure.
        __ctrl.ErrorMessage = "The redirect url is not valid."
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the body of the single page view: one table of security fields, assembled in render
    ''' order from resource chunks, inline literals and the field builders above.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPanelPageviewContainer() As Global.TCAdmin.SDK.Web.UI.Panel
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Panel = New Global.TCAdmin.SDK.Web.UI.Panel()
        Me.PanelPageviewContainer = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "PanelPageviewContainer"
        ' Children are added in call order, which is also render order. Each label and field sits
        ' between the literals that open and close its table cells, so moving one builder call
        ' means moving its literals with it.
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        ' The resource chunks sit back to back: 5966 + 283 = 6249, 6249 + 361 = 6610, 6610 + 292 =
        ' 6902, 6902 + 283 = 7185, and so on up to 8435 + 333. Changing one length without moving
        ' every later offset would make the following chunks start in the middle of other text.
        ' The True argument marks the chunk as ASCII-only.
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(6249, 361, True))
        Dim __ctrl1 As Global.TCAdmin.SDK.Web.UI.CheckBox = Me.__BuildControlCheckBoxDecryptablePasswords()
        __parser.AddParsedSubObject(__ctrl1)
        ' Closes the decryptable passwords row and opens the SSL row's caption cell. The literal
        ' after the SSL label closes that cell.
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "                <tr>" & vbCrLf & "                    <td class=""FieldName"">"))
        Dim __ctrl2 As Global.TCAdmin.SDK.Web.UI.Label = Me.__BuildControlLabelSslAccess()
        __parser.AddParsedSubObject(__ctrl2)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("</td>" & vbCrLf & "                    <td class=""FieldValue"">" & vbCrLf & "                        "))
        Dim __ctrl3 As Global.TCAdmin.SDK.Web.UI.RadioButton = Me.__BuildControlRadioButtonSslNone()
        __parser.AddParsedSubObject(__ctrl3)
        ' Only a line break and indentation go between the radio buttons, so all three stay in the
        ' same cell.
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                        "))
        Dim __ctrl4 As Global.TCAdmin.SDK.Web.UI.RadioButton = Me.__BuildControlRadioButtonSslLogins()
        __parser.AddParsedSubObject(__ctrl4)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                        "))
        Dim __ctrl5 As Global.TCAdmin.SDK.Web.UI.RadioButton = Me.__BuildControlRadioButtonSslFull()
        __parser.AddParsedSubObject(__ctrl5)
        ' Closes the SSL row and opens the captcha row.
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "                <tr>" & vbCrLf & "                    <td class=""FieldName"">" & vbCrLf & "                        "))
        Dim __ctrl6 As Global.TCAdmin.SDK.Web.UI.Label = Me.__BuildControlLabelCaptcha()
        __parser.AddParsedSubObject(__ctrl6)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                    <td class=""FieldValue"">" & vbCrLf & "                        "))
        Dim __ctrl7 As Global.TCAdmin.SDK.Web.UI.RadioButton = Me.__BuildControlRadioButtonDisabled()
        __parser.AddParsedSubObject(__ctrl7)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                        "))
        Dim __ctrl8 As Global.TCAdmin.SDK.Web.UI.RadioButton = Me.__BuildControlRadioButtonEnableBuiltInCaptcha()
        __parser.AddParsedSubObject(__ctrl8)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                        "))
        Dim __ctrl9 As Global.TCAdmin.SDK.Web.UI.RadioButton = Me.__BuildControlRadioButtonEnableReCaptcha()
        __parser.AddParsedSubObject(__ctrl9)
        ' Closes the captcha row, leaving the table at a row boundary for the reCAPTCHA
        ' placeholder.
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "                "))
        ' The ReCaptcha rows sit between the captcha choice row and the Min Password Length row.
        ' The literal before this one closes a row and the one after opens a row, so the
        ' placeholder can drop out without breaking the table.
        Dim __ctrl10 As Global.TCAdmin.SDK.Web.UI.PlaceHolder = Me.__BuildControlPlaceHolderReCaptcha()
        __parser.AddParsedSubObject(__ctrl10)
        ' Opens the Min Password Length row after the placeholder. The table is well formed
        ' whether or not the placeholder rendered.
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                <tr>" & vbCrLf & "                    <td class=""FieldName"">" & vbCrLf & "                        "))
        Dim __ctrl11 As Global.TCAdmin.SDK.Web.UI.Label = Me.__BuildControlLabelMinPasswordLength()
        __parser.AddParsedSubObject(__ctrl11)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                    <td class=""FieldValue"">" & vbCrLf & "                        "))
        Dim __ctrl12 As Global.TCAdmin.SDK.Web.UI.NumericTextBox = Me.__BuildControlNumericTextBoxMinPasswordLength()
        __parser.AddParsedSubObject(__ctrl12)
        ' Chunk 6610, 292 characters long, runs between the Min Password Length box and the
        ' Required Characters heading.
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(6610, 292, True))
        Dim __ctrl13 As Global.TCAdmin.SDK.Web.UI.Label = Me.__BuildControlLabelRequiredCharacters()
        __parser.AddParsedSubObject(__ctrl13)
        ' Chunk 6902, 283 characters long, runs between the Required Characters heading and the
        ' Uppercase caption.
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(6902, 283, True))
        Dim __ctrl14 As Global.TCAdmin.SDK.Web.UI.Label = Me.__BuildControlLabelUpperCaseChars()
        __parser.AddParsedSubObject(__ctrl14)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                    <td class=""FieldValue"">" & vbCrLf & "                        "))
        Dim __ctrl15 As Global.TCAdmin.SDK.Web.UI.NumericTextBox = Me.__BuildControlNumericTextBoxUpperCaseChars()
        __parser.AddParsedSubObject(__ctrl15)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "                <tr>" & vbCrLf & "                    <td class=""FieldName"">" & vbCrLf & "                        "))
        Dim __ctrl16 As Global.TCAdmin.SDK.Web.UI.Label = Me.__BuildControlLabelNumericChars()
        __parser.AddParsedSubObject(__ctrl16)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                    <td class=""FieldValue"">" & vbCrLf & "                        "))
        Dim __ctrl17 As Global.TCAdmin.SDK.Web.UI.NumericTextBox = Me.__BuildControlNumericTextBoxNumericChars()
        __parser.AddParsedSubObject(__ctrl17)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "                <tr>" & vbCrLf & "                    <td class=""FieldName"">" & vbCrLf & "                        "))
        Dim __ctrl18 As Global.TCAdmin.SDK.Web.UI.Label = Me.__BuildControlLabelNonAlphaNumericChars()
        __parser.AddParsedSubObject(__ctrl18)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                    <td class=""FieldValue"">" & vbCrLf & "                        "))
        Dim __ctrl19 As Global.TCAdmin.SDK.Web.UI.NumericTextBox = Me.__BuildControlNumericTextBoxNonAlphaNumericChars()
        __parser.AddParsedSubObject(__ctrl19)
        ' Closes the non-alphanumeric row and opens the first checkbox row, whose caption cell is
        ' empty.
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "                <tr>" & vbCrLf & "                    <td class=""FieldName""></td>" & vbCrLf & "                    <td class=""FieldValue"">" & vbCrLf & "                        "))
        Dim __ctrl20 As Global.TCAdmin.SDK.Web.UI.CheckBox = Me.__BuildControlCheckBoxEnforcePasswordRulesAdmins()
        __parser.AddParsedSubObject(__ctrl20)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "                <tr>" & vbCrLf & "                    <td class=""FieldName""></td>" & vbCrLf & "                    <td class=""FieldValue"">" & vbCrLf & "                        "))
        Dim __ctrl21 As Global.TCAdmin.SDK.Web.UI.CheckBox = Me.__BuildControlCheckBoxEnforcePasswordRulesUsers()
        __parser.AddParsedSubObject(__ctrl21)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "                <tr>" & vbCrLf & "                    <td class=""FieldName Top"">" & vbCrLf & "                        "))
        Dim __ctrl22 As Global.TCAdmin.SDK.Web.UI.Label = Me.__BuildControlLabelAllowedIps()
        __parser.AddParsedSubObject(__ctrl22)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                    <td class=""FieldValue"">" & vbCrLf & "                        "))
        Dim __ctrl23 As Global.TCAdmin.SDK.Web.UI.TextBox = Me.__BuildControlTextBoxAllowedIps()
        __parser.AddParsedSubObject(__ctrl23)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "                <tr>" & vbCrLf & "                    <td class=""FieldName""></td>" & vbCrLf & "                    <td class=""FieldValue"">" & vbCrLf & "                        "))
        Dim __ctrl24 As Global.TCAdmin.SDK.Web.UI.CheckBox = Me.__BuildControlCheckBoxEnforceAllowedIpsAdmins()
        __parser.AddParsedSubObject(__ctrl24)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "                <tr>" & vbCrLf & "                    <td class=""FieldName""></td>" & vbCrLf & "                    <td class=""FieldValue"">" & vbCrLf & "                        "))
        Dim __ctrl25 As Global.TCAdmin.SDK.Web.UI.CheckBox = Me.__BuildControlCheckBoxEnforceAllowedIpsSubAdmins()
        __parser.AddParsedSubObject(__ctrl25)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf))
        ' The bans rows follow the allowed-IP checkboxes. The literal before this one closes a
        ' row, which matches the row-based content inside the placeholder.
        Dim __ctrl26 As Global.TCAdmin.SDK.Web.UI.PlaceHolder = Me.__BuildControlPlaceHolderBans()
        __parser.AddParsedSubObject(__ctrl26)
        ' Adds a spacer row, then the centered heading cell for login notifications. This mirrors
        ' how the bans placeholder opens.
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                <tr>" & vbCrLf & "                    <td class=""TCAdmin_VerticalSpacer"" colspan=""2"">" & vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "                <tr>" & vbCrLf & "                    <td colspan=""2"" align=""center"">" & vbCrLf & "                        "))
        Dim __ctrl27 As Global.TCAdmin.SDK.Web.UI.Label = Me.__BuildControlLabelLoginNotifications()
        __parser.AddParsedSubObject(__ctrl27)
        ' Chunk 7185 follows the login notifications heading. It has the same length, 333, as the
        ' chunks after the two-step and maintenance headings.
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(7185, 333, True))
        Dim __ctrl28 As Global.TCAdmin.SDK.Web.UI.CheckBox = Me.__BuildControlCheckBoxLoginNotificationAdmins()
        __parser.AddParsedSubObject(__ctrl28)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "                <tr>" & vbCrLf & "                    <td class=""FieldName""></td>" & vbCrLf & "                    <td class=""FieldValue"">" & vbCrLf & "                        "))
        Dim __ctrl29 As Global.TCAdmin.SDK.Web.UI.CheckBox = Me.__BuildControlCheckBoxLoginNotificationSubAdmins()
        __parser.AddParsedSubObject(__ctrl29)
        ' Chunk 7518, 292 long, leads from the sub administrator notification box into the
        ' two-step heading. Chunk 8143 has the same length and the same place before the
        ' maintenance heading.
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(7518, 292, True))
        Dim __ctrl30 As Global.TCAdmin.SDK.Web.UI.Label = Me.__BuildControlLabelTwoStep()
        __parser.AddParsedSubObject(__ctrl30)
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(7810, 333, True))
        Dim __ctrl31 As Global.TCAdmin.SDK.Web.UI.CheckBox = Me.__BuildControlCheckBoxEnforceTwoStepAdmin()
        __parser.AddParsedSubObject(__ctrl31)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "                <tr>" & vbCrLf & "                    <td class=""FieldName""></td>" & vbCrLf & "                    <td class=""FieldValue"">" & vbCrLf & "                        "))
        Dim __ctrl32 As Global.TCAdmin.SDK.Web.UI.CheckBox = Me.__BuildControlCheckBoxEnforceTwoStepSubAdmin()
        __parser.AddParsedSubObject(__ctrl32)
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(8143, 292, True))
        Dim __ctrl33 As Global.TCAdmin.SDK.Web.UI.Label = Me.__BuildControlLabel1()
        __parser.AddParsedSubObject(__ctrl33)
        ' Chunk 8435 is the last resource chunk. Everything after it in this panel comes from
        ' inline literals.
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(8435, 333, True))
        Dim __ctrl34 As Global.TCAdmin.SDK.Web.UI.CheckBox = Me.__BuildControlCheckBoxMaintenanceModeWeb()
        __parser.AddParsedSubObject(__ctrl34)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "                <tr>" & vbCrLf & "                    <td class=""FieldName""></td>" & vbCrLf & "                    <td class=""FieldValue"">" & vbCrLf & "                        "))
        Dim __ctrl35 As Global.TCAdmin.SDK.Web.UI.CheckBox = Me.__BuildControlCheckBoxMaintenanceModeFtp()
        __parser.AddParsedSubObject(__ctrl35)
        ' The FieldName cell opened here is closed with no whitespace, so the message caption sits
        ' flush in it.
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "                <tr>" & vbCrLf & "                    <td class=""FieldName"">"))
        Dim __ctrl36 As Global.TCAdmin.SDK.Web.UI.Label = Me.__BuildControlLabelMaintenanceMessage()
        __parser.AddParsedSubObject(__ctrl36)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("</td>" & vbCrLf & "                    <td class=""FieldValue"">"))
        Dim __ctrl37 As Global.TCAdmin.SDK.Web.UI.TextBox = Me.__BuildControlTextBoxMaintenanceMessage()
        __parser.AddParsedSubObject(__ctrl37)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("</td>" & vbCrLf & "                </tr>" & vbCrLf & "                <tr>" & vbCrLf & "                    <td class=""FieldName"">"))
        Dim __ctrl38 As Global.TCAdmin.SDK.Web.UI.Label = Me.__BuildControlLabelMaintenanceRedirectUrl()
        __parser.AddParsedSubObject(__ctrl38)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("</td>" & vbCrLf & "                    <td class=""FieldValue"">"))
        Dim __ctrl39 As Global.TCAdmin.SDK.Web.UI.TextBox = Me.__BuildControlTextBoxMaintenanceRedirectUrl()
        __parser.AddParsedSubObject(__ctrl39)
        ' This div wraps the validator so its message sits with the redirect URL box in the same
        ' cell.
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("<div class=""Validator"">"))
        Dim __ctrl40 As Global.TCAdmin.SDK.Web.UI.RegularExpressionValidator = Me.__BuildControlRegularExpressionValidatorMaintenanceRedirectUrl()
        __parser.AddParsedSubObject(__ctrl40)
        ' No literal in this class opens the table that is closed here. Its opening tag comes from
        ' resource text, so the two sides have to change together.
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("</div></td>" & vbCrLf & "                </tr>" & vbCrLf & "                <tr>" & vbCrLf & "                    <td class=""TCAdmin_VerticalSpacer"" colspan=""2"">" & vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "            </table>" & vbCrLf & "            "))
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the one page view inside the multipage and fills it with the panel of fields.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPageViewPasswordSettings() As Global.Telerik.Web.UI.RadPageView
        Dim __ctrl As Global.Telerik.Web.UI.RadPageView = New Global.Telerik.Web.UI.RadPageView()
        Me.PageViewPasswordSettings = __ctrl
        __ctrl.SkinID = "RadPageView"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "PageViewPasswordSettings"
        ' Selected here and SelectedIndex 0 on the multipage both point at this single view, so it
        ' shows even while its tab is hidden.
        __ctrl.Selected = True
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "            "))
        Dim __ctrl1 As Global.TCAdmin.SDK.Web.UI.Panel = Me.__BuildControlPanelPageviewContainer()
        ' The panel is the page view's only server control child. The literals on either side add
        ' only whitespace.
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        "))
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the multipage that the tab strip names in MultiPageID. It holds the single page view.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadMultiPageSecurity() As Global.Telerik.Web.UI.RadMultiPage
        Dim __ctrl As Global.Telerik.Web.UI.RadMultiPage = New Global.Telerik.Web.UI.RadMultiPage()
        Me.RadMultiPageSecurity = __ctrl
        __ctrl.SkinID = "RadMultiPage"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "RadMultiPageSecurity"
        ' Like the strip's SelectedIndex, this is set before the page view is added. It refers to
        ' the position that view takes.
        __ctrl.SelectedIndex = 0
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        "))
        Dim __ctrl1 As Global.Telerik.Web.UI.RadPageView = Me.__BuildControlPageViewPasswordSettings()
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "    "))
        Return __ctrl
    End Function

    ''' <summary>
    ''' Top of the built tree: a header div holding the tab strip and the toolbar, then a div
    ''' holding the multipage.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPanelContainer() As Global.TCAdmin.SDK.Web.UI.Panel
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Panel = New Global.TCAdmin.SDK.Web.UI.Panel()
        Me.PanelContainer = __ctrl
        __ctrl.SkinID = "Panel"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "PanelContainer"
        ' IsHeaderContainer is set after ApplyStyleSheetSkin, so a Panel skin cannot change it.
        __ctrl.IsHeaderContainer = True
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        ' Opens the header div that holds the tab strip and the toolbar.
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "<div>" & vbCrLf & "    "))
        Dim __ctrl1 As Global.Telerik.Web.UI.RadTabStrip = Me.__BuildControlRadTabStripSecurity()
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "    "))
        Dim __ctrl2 As interface_base_usercontrols_tabtoolbar_ascx = Me.__BuildControlTabToolBar1()
        __parser.AddParsedSubObject(__ctrl2)
        ' Closes the header div and opens the body div that holds the multipage. The inline
        ' display:block style takes precedence over ordinary stylesheet rules for that div.
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "</div>" & vbCrLf & "<div style=""display:block;"">" & vbCrLf & "    "))
        Dim __ctrl3 As Global.Telerik.Web.UI.RadMultiPage = Me.__BuildControlRadMultiPageSecurity()
        __parser.AddParsedSubObject(__ctrl3)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "</div>" & vbCrLf))
        Return __ctrl
    End Function

    ''' <summary>
    ''' Attaches the built tree to the control passed in. FrameworkInitialize passes Me, so the tree
    ''' hangs directly under this user control.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControlTree(ByVal __ctrl As interface_base_usercontrols_securitysettings_ascx)
        ' PanelContainer is the only direct child of this control, and everything else hangs under
        ' it.
        Dim __ctrl1 As Global.TCAdmin.SDK.Web.UI.Panel = Me.__BuildControlPanelContainer()
        ' With the default Control behavior, AddParsedSubObject adds the panel to this control's
        ' Controls collection.
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(__ctrl1)
    End Sub

    ''' <summary>
    ''' Runs during initialization, before the Init event. Every builder method above runs from
    ''' here, once per instance.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub FrameworkInitialize()
        ' Base initialization runs first, then the resource pointer is set, then the tree is
        ' built.
        MyBase.FrameworkInitialize()
        ' This has to run before __BuildControlTree. Every CreateResourceBasedLiteralControl call
        ' below reads its markup out of __stringResource by offset and length, and depends on this
        ' pointer being set.
        Me.SetStringResourcePointer(__stringResource, 0)
        ' The tree is built inside FrameworkInitialize, so every control member is already set
        ' before any Init event fires. The base class can use them from OnInit onward.
        Me.__BuildControlTree(Me)
    End Sub

End Class

End Namespace
