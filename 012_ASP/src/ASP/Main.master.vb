' Builds and renders the default theme's master page layout. FrameworkInitialize first points the
' page at a shared string resource, then calls __BuildControlTree, which assembles a head and a
' form from small builder functions. Each builder creates one control, stores it in its member
' field, applies the page's theme skin and attaches children. Static markup sits between controls
' either as literal strings or as slices of the shared resource. Render delegates consult
' TCAdmin.SDK.Web.Theme at render time to choose which children appear, and the page-level
' delegate wraps the head and form in the doctype, html and body tags.
Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls

Namespace ASP
Partial Public Class app_themes_code_default_main_master
    Inherits TCAdmin.SDK.Web.UI.MasterPage

    ''' <summary>
    ''' Template for the single content region; it is filled from the content page's
    ''' ContentTemplates during tree building, or through Template_ContentPlaceHolderMain.
    ''' </summary>
    Private __Template_ContentPlaceHolderMain As ITemplate
    ''' <summary>
    ''' Shared across all instances, so only the first constructed instance reads the string
    ''' resource; later instances reuse the cached object.
    ''' </summary>
    Private Shared __initialized As Boolean
    ''' <summary>
    ''' Cached resource object that FrameworkInitialize hands to every instance before any
    ''' resource-based literal is created.
    ''' </summary>
    Private Shared __stringResource As Object

    <DebuggerNonUserCode()>
    Public Sub New()
        Me.AppRelativeVirtualPath = "~/App_Themes_Code/Default/Main.master"
        If Not __initialized Then
            __stringResource = Me.ReadStringResource()
            __initialized = True
        End If
        ' Registers the placeholder name so content pages can supply a Content control for it; the
        ' name is stored in lowercase, while the control built later has the ID
        ' ContentPlaceHolderMain.
        Me.ContentPlaceHolders.Add("contentplaceholdermain")
    End Sub

    ''' <summary>
    ''' Typed shortcut to the current request's profile.
    ''' </summary>
    Protected ReadOnly Property Profile() As Web.Profile.DefaultProfile
        Get
            Return Context.Profile
        End Get
    End Property

    ''' <summary>
    ''' Context.ApplicationInstance is converted implicitly to global_asax, which fails at run time
    ''' if the application object is of another type.
    ''' </summary>
    Protected ReadOnly Property ApplicationInstance() As global_asax
        Get
            Return Context.ApplicationInstance
        End Get
    End Property

    ''' <summary>
    ''' These attributes tell the page parser that the template is instantiated once, inside a
    ''' TCAdmin MasterPage container, so controls declared in it can be reached as fields.
    ''' </summary>
    <TemplateContainer(GetType(TCAdmin.SDK.Web.UI.MasterPage))>
    <TemplateInstanceAttribute(TemplateInstance.Single)>
    Public Overridable Property Template_ContentPlaceHolderMain() As ITemplate
        Get
            Return __Template_ContentPlaceHolderMain
        End Get
        Set(ByVal value As ITemplate)
            __Template_ContentPlaceHolderMain = value
        End Set
    End Property

    ''' <summary>
    ''' First child of the head; http-equiv is set through the generic attribute accessor and the
    ''' content through the typed property.
    ''' </summary>
    Private Function __BuildControlMetaPageEnter() As HtmlMeta
        Dim ctrl As New HtmlMeta()
        CType(ctrl, IAttributeAccessor).SetAttribute("http-equiv", "Page-Enter")
        ctrl.Content = "Alpha(opacity=100)"
        Return ctrl
    End Function

    ''' <summary>
    ''' Empty title element; when the page's Title is set, the framework writes it here.
    ''' </summary>
    Private Function __BuildControlTitle() As HtmlTitle
        Dim ctrl As New HtmlTitle()
        Return ctrl
    End Function

    ''' <summary>
    ''' Has no children, so the delegate is its whole output: __RenderRadCodeBlockHeadScripts
    ''' supplies everything this block renders.
    ''' </summary>
    Private Function __BuildControlRadCodeBlockHeadScripts() As Telerik.Web.UI.RadCodeBlock
        Dim ctrl As New Telerik.Web.UI.RadCodeBlock()
        RadCodeBlockHeadScripts = ctrl
        ctrl.ID = "RadCodeBlockHeadScripts"
        ctrl.SetRenderMethodDelegate(New RenderMethod(AddressOf __RenderRadCodeBlockHeadScripts))
        Return ctrl
    End Function

    ''' <summary>
    ''' Writes three window flags for client scripts, each taken from a Theme check, then registers
    ''' a ready handler. CStr on a Boolean gives "True" or "False", and ToLower turns that into a
    ''' JavaScript literal. For example, with full screen on and the sidebar off the script reads
    ''' window.FullScreenMode = true; window.SideBarEnabled = false.
    ''' </summary>
    Private Sub __RenderRadCodeBlockHeadScripts(ByVal __w As HtmlTextWriter, ByVal parameterContainer As Control)
        __w.Write(vbCrLf & "        <script type=""text/javascript"">" & vbCrLf & "            ")
        Dim fullScreenMode As Boolean = TCAdmin.SDK.Web.Theme.IsFullScreenMode()
        ' Kept in a local because it is used twice: for the script flag and for the extra markup
        ' at the end.
        Dim sideBarEnabled As Boolean = TCAdmin.SDK.Web.Theme.IsSideBarEnabled()
        __w.Write(vbCrLf & "            window.FullScreenMode = ")
        __w.Write(CStr(fullScreenMode).ToLower())
        __w.Write(";" & vbCrLf & "            window.SideBarEnabled = ")
        __w.Write(CStr(sideBarEnabled).ToLower())
        __w.Write(";" & vbCrLf & "            window.MobileEnabled = ")
        __w.Write(CStr(TCAdmin.SDK.Web.Theme.IsMobile()).ToLower())
        ' The ready handler calls $ as soon as this script runs, so jQuery must already be defined
        ' at that point.
        __w.Write(";" & vbCrLf & "            $(document).ready(function() {" & vbCrLf & "                window.documentReady = true;" & vbCrLf & "            });" & vbCrLf & "        </script>" & vbCrLf & "        ")
        ' Only when the sidebar is off, appends 332 bytes of the shared resource starting at
        ' offset 0; the last argument marks the slice as ASCII only.
        If Not sideBarEnabled Then
            Me.WriteUTF8ResourceString(__w, 0, 332, True)
        End If
    End Sub

    ''' <summary>
    ''' Adds the three head children in fixed order (meta, title, then the script block), which is
    ''' also the order in which they render.
    ''' </summary>
    Private Function __BuildControlHead1() As HtmlHead
        Dim ctrl As New HtmlHead("head")
        Head1 = ctrl
        ctrl.ID = "Head1"
        Dim meta As HtmlMeta = __BuildControlMetaPageEnter()
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(meta)
        Dim title As HtmlTitle = __BuildControlTitle()
        parser.AddParsedSubObject(title)
        Dim scripts As Telerik.Web.UI.RadCodeBlock = __BuildControlRadCodeBlockHeadScripts()
        parser.AddParsedSubObject(scripts)
        Return ctrl
    End Function

    ''' <summary>
    ''' Numeric text box kept in the form's hidden div. SkinID must be set before
    ''' ApplyStyleSheetSkin so that the named theme skin is applied instead of the default one.
    ''' </summary>
    Private Function __BuildControlNumericTextBoxItem() As TCAdmin.SDK.Web.UI.NumericTextBox
        Dim ctrl As New TCAdmin.SDK.Web.UI.NumericTextBox()
        NumericTextBoxItem = ctrl
        ctrl.SkinID = "NumericTextBox"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "NumericTextBoxItem"
        Return ctrl
    End Function

    ''' <summary>
    ''' Hidden slider with no SkinID, so the theme's default slider skin applies; its client load
    ''' and value-change events call the global JavaScript functions named below.
    ''' </summary>
    Private Function __BuildControlSliderItem() As Telerik.Web.UI.RadSlider
        Dim ctrl As New Telerik.Web.UI.RadSlider()
        SliderItem = ctrl
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "SliderItem"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "display:inline-block")
        ctrl.OnClientValueChanged = "GlobalSliderChanged"
        ctrl.OnClientLoad = "GlobalSliderLoad"
        Return ctrl
    End Function

    ''' <summary>
    ''' Breadcrumb panel that loads content through XMLHttp callbacks; client script evaluation lets
    ''' scripts in the returned content run. The inline style pins it hidden at the top-left, 100 px
    ''' tall and full width, and at build time it holds only whitespace.
    ''' </summary>
    Private Function __BuildControlXmlHttpPanelDynamicBreadCrumbItems() As Telerik.Web.UI.RadXmlHttpPanel
        Dim ctrl As New Telerik.Web.UI.RadXmlHttpPanel()
        XmlHttpPanelDynamicBreadCrumbItems = ctrl
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "XmlHttpPanelDynamicBreadCrumbItems"
        ctrl.EnableClientScriptEvaluation = True
        ctrl.Height = New Unit(100.0, UnitType.Pixel)
        ctrl.Width = New Unit(100.0, UnitType.Percentage)
        CType(ctrl, IAttributeAccessor).SetAttribute("Style", "position: absolute; visibility: hidden; top: 0;" & vbCrLf & "                    left: 0;")
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                "))
        Return ctrl
    End Function

    ''' <summary>
    ''' Logo image that becomes the only child of the header code block. View state is off, so
    ''' properties set in code are not kept across postbacks.
    ''' </summary>
    Private Function __BuildControlLogo() As TCAdmin.SDK.Web.UI.Image
        Dim ctrl As New TCAdmin.SDK.Web.UI.Image()
        Logo = ctrl
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.EnableViewState = False
        ctrl.Visible = True
        ctrl.ID = "Logo"
        Return ctrl
    End Function

    ''' <summary>
    ''' The logo is added as child 0, the index __RenderRadCodeBlockHeader uses to reach it.
    ''' </summary>
    Private Function __BuildControlRadCodeBlockHeader() As Telerik.Web.UI.RadCodeBlock
        Dim ctrl As New Telerik.Web.UI.RadCodeBlock()
        RadCodeBlockHeader = ctrl
        ctrl.ID = "RadCodeBlockHeader"
        Dim logoImage As TCAdmin.SDK.Web.UI.Image = __BuildControlLogo()
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(logoImage)
        ctrl.SetRenderMethodDelegate(New RenderMethod(AddressOf __RenderRadCodeBlockHeader))
        Return ctrl
    End Function

    ''' <summary>
    ''' Chooses between the theme's custom header HTML, written without encoding, and the logo at
    ''' child index 0. When a custom header exists, the logo is not rendered at all.
    ''' </summary>
    Private Sub __RenderRadCodeBlockHeader(ByVal __w As HtmlTextWriter, ByVal parameterContainer As Control)
        __w.Write(vbCrLf & "                        ")
        If TCAdmin.SDK.Web.Theme.HasCustomHtmlHeader() Then
            __w.Write(TCAdmin.SDK.Web.Theme.GetCustomHtmlHeader())
            __w.Write(vbCrLf & "                        ")
        Else
            parameterContainer.Controls(0).RenderControl(__w)
            __w.Write(vbCrLf & "                        ")
        End If
    End Sub

    ''' <summary>
    ''' Top navigation panel with CSS class BreadCrumb; it holds only whitespace at build time.
    ''' </summary>
    Private Function __BuildControlOuterBreadCrumb() As TCAdmin.SDK.Web.UI.Panel
        Dim ctrl As New TCAdmin.SDK.Web.UI.Panel()
        OuterBreadCrumb = ctrl
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "OuterBreadCrumb"
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "BreadCrumb")
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    "))
        Return ctrl
    End Function

    ''' <summary>
    ''' The render delegate replaces child rendering, so the span always contains just the My
    ''' Account resource text and any children added later would not appear.
    ''' </summary>
    Private Function __BuildControlLabelMyAccount() As HtmlGenericControl
        Dim ctrl As New HtmlGenericControl("span")
        LabelMyAccount = ctrl
        ctrl.ID = "LabelMyAccount"
        ctrl.SetRenderMethodDelegate(New RenderMethod(AddressOf __RenderLabelMyAccount))
        Return ctrl
    End Function

    Private Sub __RenderLabelMyAccount(ByVal __w As HtmlTextWriter, ByVal parameterContainer As Control)
        ' HtmlTextWriter.Write does no encoding, so the resource text is emitted as markup.
        __w.Write(TCAdmin.SDK.Web.Resources.UI.MasterPage.MyAccount)
    End Sub

    ''' <summary>
    ''' Page icon with no border; view state is off, so its image must be set on every request.
    ''' </summary>
    Private Function __BuildControlImagePageIcon() As TCAdmin.SDK.Web.UI.Image
        Dim ctrl As New TCAdmin.SDK.Web.UI.Image()
        ImagePageIcon = ctrl
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.EnableViewState = False
        ctrl.ID = "ImagePageIcon"
        ctrl.BorderWidth = New Unit(0.0, UnitType.Pixel)
        Return ctrl
    End Function

    ''' <summary>
    ''' Page title label. HtmlEncode False writes its Text as raw markup, and with view state off
    ''' the Text must be set on each request.
    ''' </summary>
    Private Function __BuildControlLabelPageDescription() As TCAdmin.SDK.Web.UI.Label
        Dim ctrl As New TCAdmin.SDK.Web.UI.Label()
        LabelPageDescription = ctrl
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelPageDescription"
        ctrl.HtmlEncode = False
        ctrl.CssClass = "Text"
        ctrl.EnableViewState = False
        Return ctrl
    End Function

    ''' <summary>
    ''' Same as LabelPageDescription except that view state is on, so a Text set once survives
    ''' postbacks.
    ''' </summary>
    Private Function __BuildControlLabelPageDescription2() As TCAdmin.SDK.Web.UI.Label
        Dim ctrl As New TCAdmin.SDK.Web.UI.Label()
        LabelPageDescription2 = ctrl
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelPageDescription2"
        ctrl.HtmlEncode = False
        ctrl.CssClass = "Text"
        ctrl.EnableViewState = True
        Return ctrl
    End Function

    ''' <summary>
    ''' Widget configuration button, hidden by default; it renders nothing unless code sets Visible
    ''' to True. SkinID is applied before the skin, as for the other skinned controls.
    ''' </summary>
    Private Function __BuildControlImageDockConfig() As TCAdmin.SDK.Web.UI.ImageButton
        Dim ctrl As New TCAdmin.SDK.Web.UI.ImageButton()
        ImageDockConfig = ctrl
        ctrl.SkinID = "DockConfig"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.EnableViewState = False
        ctrl.Visible = False
        ctrl.ID = "ImageDockConfig"
        ctrl.AlternateText = "Configure widgets for this page"
        Return ctrl
    End Function

    ''' <summary>
    ''' Both panel bar animations are set separately: linear and 300 milliseconds each, so changing
    ''' one leaves the other as it is.
    ''' </summary>
    Private Sub __BuildControlExpandAnimation(ByVal __ctrl As Telerik.Web.UI.AnimationSettings)
        __ctrl.Type = Telerik.Web.UI.AnimationType.Linear
        __ctrl.Duration = 300
    End Sub

    Private Sub __BuildControlCollapseAnimation(ByVal __ctrl As Telerik.Web.UI.AnimationSettings)
        __ctrl.Type = Telerik.Web.UI.AnimationType.Linear
        __ctrl.Duration = 300
    End Sub

    ''' <summary>
    ''' First account link; NavigateUrl is app-relative ("~/") while ImageUrl is a plain relative
    ''' path.
    ''' </summary>
    Private Function __BuildControlPanelItemMyProfile() As Telerik.Web.UI.RadPanelItem
        Dim ctrl As New Telerik.Web.UI.RadPanelItem()
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.Value = "MyProfile"
        ctrl.Text = "My Profile"
        ctrl.NavigateUrl = "~/Interface/Base/EditMyDetails.aspx"
        ctrl.ImageUrl = "Images/ControlPanel/MenuIcons/Base/UserDetails16x16.png"
        Return ctrl
    End Function

    Private Function __BuildControlPanelItemChangePassword() As Telerik.Web.UI.RadPanelItem
        Dim ctrl As New Telerik.Web.UI.RadPanelItem()
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.Value = "ChangePassword"
        ctrl.Text = "Change Password"
        ctrl.NavigateUrl = "~/Interface/Base/ChangePassword.aspx"
        ctrl.ImageUrl = "Images/ControlPanel/MenuIcons/Base/Security16x16.png"
        Return ctrl
    End Function

    Private Function __BuildControlPanelItemEmailNotifications() As Telerik.Web.UI.RadPanelItem
        Dim ctrl As New Telerik.Web.UI.RadPanelItem()
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.Value = "EmailNotifications"
        ctrl.Text = "Email Notifications"
        ctrl.NavigateUrl = "~/Interface/Base/MyNotifications.aspx"
        ctrl.ImageUrl = "Images/ControlPanel/MenuIcons/Base/Message16x16.png"
        Return ctrl
    End Function

    ''' <summary>
    ''' Adds the three account links in display order: profile, password, notifications.
    ''' </summary>
    Private Sub __BuildControlAccountInfoItems(ByVal __ctrl As Telerik.Web.UI.RadPanelItemCollection)
        Dim myProfileItem As Telerik.Web.UI.RadPanelItem = __BuildControlPanelItemMyProfile()
        __ctrl.Add(myProfileItem)
        Dim changePasswordItem As Telerik.Web.UI.RadPanelItem = __BuildControlPanelItemChangePassword()
        __ctrl.Add(changePasswordItem)
        Dim emailNotificationsItem As Telerik.Web.UI.RadPanelItem = __BuildControlPanelItemEmailNotifications()
        __ctrl.Add(emailNotificationsItem)
    End Sub

    ''' <summary>
    ''' The sidebar's only root item is kept expanded and cannot be collapsed, so its three links
    ''' stay visible.
    ''' </summary>
    Private Function __BuildControlPanelItemAccountInfo() As Telerik.Web.UI.RadPanelItem
        Dim ctrl As New Telerik.Web.UI.RadPanelItem()
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.PreventCollapse = True
        ctrl.Expanded = True
        ctrl.Value = "AccountInfo"
        __BuildControlAccountInfoItems(ctrl.Items)
        Return ctrl
    End Function

    Private Sub __BuildControlSideBarItems(ByVal __ctrl As Telerik.Web.UI.RadPanelItemCollection)
        Dim accountInfoItem As Telerik.Web.UI.RadPanelItem = __BuildControlPanelItemAccountInfo()
        __ctrl.Add(accountInfoItem)
    End Sub

    ''' <summary>
    ''' Sidebar panel bar whose expand and collapse state is stored in a cookie; several items may
    ''' be open at once.
    ''' </summary>
    Private Function __BuildControlRadPanelbarSideBar() As Telerik.Web.UI.RadPanelBar
        Dim ctrl As New Telerik.Web.UI.RadPanelBar()
        RadPanelbarSideBar = ctrl
        ctrl.SkinID = "PanelBar"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "RadPanelbarSideBar"
        ctrl.PersistStateInCookie = True
        ctrl.ExpandMode = Telerik.Web.UI.PanelBarExpandMode.MultipleExpandedItems
        __BuildControlExpandAnimation(ctrl.ExpandAnimation)
        __BuildControlCollapseAnimation(ctrl.CollapseAnimation)
        __BuildControlSideBarItems(ctrl.Items)
        Return ctrl
    End Function

    ''' <summary>
    ''' When ContentTemplates exists, its ContentPlaceHolderMain entry replaces the field; a missing
    ''' key yields Nothing and clears any template set through the property. The template, if any,
    ''' is instantiated into the placeholder, and with none the placeholder stays empty.
    ''' </summary>
    Private Function __BuildControlContentPlaceHolderMain() As ContentPlaceHolder
        Dim ctrl As New ContentPlaceHolder()
        ContentPlaceHolderMain = ctrl
        ctrl.ID = "ContentPlaceHolderMain"
        If Me.ContentTemplates IsNot Nothing Then
            __Template_ContentPlaceHolderMain = CType(Me.ContentTemplates("ContentPlaceHolderMain"), ITemplate)
        End If
        If __Template_ContentPlaceHolderMain IsNot Nothing Then
            __Template_ContentPlaceHolderMain.InstantiateIn(ctrl)
        End If
        Return ctrl
    End Function

    ''' <summary>
    ''' Icons container with class Icons; only whitespace at build time.
    ''' </summary>
    Private Function __BuildControlPageIcons() As HtmlGenericControl
        Dim ctrl As New HtmlGenericControl("div")
        PageIcons = ctrl
        ctrl.ID = "PageIcons"
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "Icons")
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        "))
        Return ctrl
    End Function

    ''' <summary>
    ''' Empty div with class Spacer that sits inside the custom footer block.
    ''' </summary>
    Private Function __BuildControlDivCustomHtmlFooter() As HtmlGenericControl
        Dim ctrl As New HtmlGenericControl("div")
        DivCustomHtmlFooter = ctrl
        ctrl.ID = "DivCustomHtmlFooter"
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "Spacer")
        Return ctrl
    End Function

    ''' <summary>
    ''' Custom footer block, which becomes child 0 of the footer and renders only when the theme has
    ''' a custom footer.
    ''' </summary>
    Private Function __BuildControlRadCodeBlockCustomHtmlFooter() As Telerik.Web.UI.RadCodeBlock
        Dim ctrl As New Telerik.Web.UI.RadCodeBlock()
        RadCodeBlockCustomHtmlFooter = ctrl
        ctrl.ID = "RadCodeBlockCustomHtmlFooter"
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        "))
        Dim footerDiv As HtmlGenericControl = __BuildControlDivCustomHtmlFooter()
        parser.AddParsedSubObject(footerDiv)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    "))
        Return ctrl
    End Function

    ''' <summary>
    ''' Footer label using the VersionInfoLabel skin, with no border and view state off.
    ''' </summary>
    Private Function __BuildControlPanelInfo() As TCAdmin.SDK.Web.UI.Label
        Dim ctrl As New TCAdmin.SDK.Web.UI.Label()
        PanelInfo = ctrl
        ctrl.SkinID = "VersionInfoLabel"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.CssClass = "Text"
        ctrl.ID = "PanelInfo"
        ctrl.EnableViewState = False
        ctrl.BorderWidth = New Unit(0.0, UnitType.Pixel)
        Return ctrl
    End Function

    ''' <summary>
    ''' Default footer markup: a 415-byte resource slice at offset 332, the info label, then 274
    ''' bytes at 747. Each slice starts where the previous one ended (0+332=332, 332+415=747), so
    ''' the resource is read in document order.
    ''' </summary>
    Private Function __BuildControlRadCodeBlockDefaultFooter() As Telerik.Web.UI.RadCodeBlock
        Dim ctrl As New Telerik.Web.UI.RadCodeBlock()
        RadCodeBlockDefaultFooter = ctrl
        ctrl.ID = "RadCodeBlockDefaultFooter"
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(332, 415, True))
        Dim infoLabel As TCAdmin.SDK.Web.UI.Label = __BuildControlPanelInfo()
        parser.AddParsedSubObject(infoLabel)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(747, 274, True))
        Return ctrl
    End Function

    ''' <summary>
    ''' The footer holds exactly two children, the custom block at index 0 and the default block at
    ''' index 1. __RenderRadCodeBlockFooter selects by these indexes, so the order of the two
    ''' AddParsedSubObject calls must stay as it is.
    ''' </summary>
    Private Function __BuildControlRadCodeBlockFooter() As Telerik.Web.UI.RadCodeBlock
        Dim ctrl As New Telerik.Web.UI.RadCodeBlock()
        RadCodeBlockFooter = ctrl
        ctrl.ID = "RadCodeBlockFooter"
        Dim customFooter As Telerik.Web.UI.RadCodeBlock = __BuildControlRadCodeBlockCustomHtmlFooter()
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(customFooter)
        Dim defaultFooter As Telerik.Web.UI.RadCodeBlock = __BuildControlRadCodeBlockDefaultFooter()
        parser.AddParsedSubObject(defaultFooter)
        ctrl.SetRenderMethodDelegate(New RenderMethod(AddressOf __RenderRadCodeBlockFooter))
        Return ctrl
    End Function

    ''' <summary>
    ''' Renders only one of the two footer blocks; for example, with HasCustomHtmlFooter false only
    ''' the default footer and its info label are written.
    ''' </summary>
    Private Sub __RenderRadCodeBlockFooter(ByVal __w As HtmlTextWriter, ByVal parameterContainer As Control)
        __w.Write(vbCrLf & "                ")
        If TCAdmin.SDK.Web.Theme.HasCustomHtmlFooter() Then
            parameterContainer.Controls(0).RenderControl(__w)
            __w.Write(vbCrLf & "                ")
        Else
            parameterContainer.Controls(1).RenderControl(__w)
            __w.Write(vbCrLf & "                ")
        End If
    End Sub

    ''' <summary>
    ''' Notification icons div, pinned absolutely to the bottom-right with 25 px right padding.
    ''' </summary>
    Private Function __BuildControlDivNotificationIcons() As HtmlGenericControl
        Dim ctrl As New HtmlGenericControl("div")
        DivNotificationIcons = ctrl
        ctrl.ID = "DivNotificationIcons"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "position:absolute;bottom:0;right:0;padding-right:25px;")
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
        Return ctrl
    End Function

    ''' <summary>
    ''' The debug console's only content is 470 bytes of resource at offset 1021, which continues
    ''' right after the default footer's slice (747+274=1021).
    ''' </summary>
    Private Function __BuildControlPlaceHolderDebugConsole() As TCAdmin.SDK.Web.UI.PlaceHolder
        Dim ctrl As New TCAdmin.SDK.Web.UI.PlaceHolder()
        PlaceHolderDebugConsole = ctrl
        ctrl.ID = "PlaceHolderDebugConsole"
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(1021, 470, True))
        Return ctrl
    End Function

    ''' <summary>
    ''' Last block in the form, holding the debug console between whitespace literals.
    ''' </summary>
    Private Function __BuildControlNotifications() As HtmlGenericControl
        Dim ctrl As New HtmlGenericControl("div")
        Notifications = ctrl
        ctrl.ID = "Notifications"
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "Notifications")
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        Dim debugConsole As TCAdmin.SDK.Web.UI.PlaceHolder = __BuildControlPlaceHolderDebugConsole()
        parser.AddParsedSubObject(debugConsole)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
        Return ctrl
    End Function

    ''' <summary>
    ''' No render delegate is set on the form, so its children render in the order they are added:
    ''' hidden inputs, column divs, header, sub header, sidebar, content, footer and notifications.
    ''' autocomplete off asks browsers not to autofill its fields.
    ''' </summary>
    Private Function __BuildControlaspnetForm() As HtmlForm
        Dim ctrl As New HtmlForm()
        aspnetForm = ctrl
        ctrl.ID = "aspnetForm"
        CType(ctrl, IAttributeAccessor).SetAttribute("autocomplete", "off")
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    <div style=""display:none;"">" & vbCrLf & "            " & vbCrLf & "            "))
        Dim numericTextBox As TCAdmin.SDK.Web.UI.NumericTextBox = __BuildControlNumericTextBoxItem()
        parser.AddParsedSubObject(numericTextBox)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
        Dim slider As Telerik.Web.UI.RadSlider = __BuildControlSliderItem()
        parser.AddParsedSubObject(slider)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    </div>" & vbCrLf & "    <div id=""leftcol"">" & vbCrLf & "    </div>" & vbCrLf & "    <div id=""rightcol"">" & vbCrLf & "    </div>" & vbCrLf & "    <div id=""centercol"">" & vbCrLf & "        <div class=""Main"">" & vbCrLf & "            <div class=""ui-layout-north Header"">" & vbCrLf & "                "))
        Dim breadCrumbPanel As Telerik.Web.UI.RadXmlHttpPanel = __BuildControlXmlHttpPanelDynamicBreadCrumbItems()
        parser.AddParsedSubObject(breadCrumbPanel)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                <!-- custom header or logo -->" & vbCrLf & "                <div class=""CustomHeader"">" & vbCrLf & "                    "))
        Dim header As Telerik.Web.UI.RadCodeBlock = __BuildControlRadCodeBlockHeader()
        parser.AddParsedSubObject(header)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                </div>" & vbCrLf & "                <!-- end custom header or logo -->" & vbCrLf & "                <div class=""TopNavigation"">" & vbCrLf & "                    <!-- top navigation -->" & vbCrLf & "                    "))
        Dim breadCrumb As TCAdmin.SDK.Web.UI.Panel = __BuildControlOuterBreadCrumb()
        parser.AddParsedSubObject(breadCrumb)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    <!-- end top navigation -->" & vbCrLf & "                    <!-- sub header -->" & vbCrLf & "                    <div class=""Sub"">" & vbCrLf & "                        <div class=""FloatLeft RoundedLeft"">" & vbCrLf & "                            <div class=""Info"" id=""SessionInfo"">"))
        Dim myAccount As HtmlGenericControl = __BuildControlLabelMyAccount()
        parser.AddParsedSubObject(myAccount)
        parser.AddParsedSubObject(New LiteralControl("<div id=""ToggleSideBar"" class=""HideSideBar"" onclick=""TCAdmin.LayoutManager.toggleSideBar(this);""></div>" & vbCrLf & "                            </div>" & vbCrLf & "                        </div>" & vbCrLf & "                        <div class=""Icon"">" & vbCrLf & "                            "))
        Dim pageIcon As TCAdmin.SDK.Web.UI.Image = __BuildControlImagePageIcon()
        parser.AddParsedSubObject(pageIcon)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        </div>" & vbCrLf & "                        <div class=""FloatLeft TitleContainer"">" & vbCrLf & "                            <div class=""Title"">" & vbCrLf & "                                "))
        Dim pageDescription As TCAdmin.SDK.Web.UI.Label = __BuildControlLabelPageDescription()
        parser.AddParsedSubObject(pageDescription)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
        Dim pageDescription2 As TCAdmin.SDK.Web.UI.Label = __BuildControlLabelPageDescription2()
        parser.AddParsedSubObject(pageDescription2)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            </div>" & vbCrLf & "                        </div>" & vbCrLf & "                        <div class=""WidgetConfig RoundedRight"">" & vbCrLf & "                            "))
        Dim dockConfig As TCAdmin.SDK.Web.UI.ImageButton = __BuildControlImageDockConfig()
        parser.AddParsedSubObject(dockConfig)
        ' The 1525-byte slice at offset 1491 (1021+470) follows the widget button.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(1491, 1525, True))
        Dim sideBar As Telerik.Web.UI.RadPanelBar = __BuildControlRadPanelbarSideBar()
        parser.AddParsedSubObject(sideBar)
        ' The next slice starts at 3016, which is 1491+1525.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(3016, 541, True))
        Dim contentMain As ContentPlaceHolder = __BuildControlContentPlaceHolderMain()
        parser.AddParsedSubObject(contentMain)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        <!-- end contents -->" & vbCrLf & "                        <!-- page icons -->" & vbCrLf & "                        "))
        Dim icons As HtmlGenericControl = __BuildControlPageIcons()
        parser.AddParsedSubObject(icons)
        ' The final slice is 265 bytes at 3557 (3016+541) and sits just before the footer.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(3557, 265, True))
        Dim footer As Telerik.Web.UI.RadCodeBlock = __BuildControlRadCodeBlockFooter()
        parser.AddParsedSubObject(footer)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
        Dim notificationIcons As HtmlGenericControl = __BuildControlDivNotificationIcons()
        parser.AddParsedSubObject(notificationIcons)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        </div>" & vbCrLf & "        <!-- end footer -->" & vbCrLf & "    </div>" & vbCrLf & "    "))
        Dim notificationsDiv As HtmlGenericControl = __BuildControlNotifications()
        parser.AddParsedSubObject(notificationsDiv)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
        Return ctrl
    End Function

    ''' <summary>
    ''' Adds the head as child 0 and the form as child 1, the indexes __RenderMasterPage relies on,
    ''' then attaches that delegate so the master's own output becomes the document shell.
    ''' </summary>
    Private Sub __BuildControlTree(ByVal __ctrl As app_themes_code_default_main_master)
        Dim head As HtmlHead = __BuildControlHead1()
        Dim parser As IParserAccessor = __ctrl
        parser.AddParsedSubObject(head)
        Dim form As HtmlForm = __BuildControlaspnetForm()
        parser.AddParsedSubObject(form)
        __ctrl.SetRenderMethodDelegate(New RenderMethod(AddressOf __RenderMasterPage))
    End Sub

    ''' <summary>
    ''' Writes the doctype and an html element whose class attribute lists the Theme state and the
    ''' module and page ids, then the head, the body tag, the form and the closing tags.
    ''' </summary>
    Private Sub __RenderMasterPage(ByVal __w As HtmlTextWriter, ByVal parameterContainer As Control)
        __w.Write(vbCrLf & "<!DOCTYPE html PUBLIC ""-//W3C//DTD XHTML 1.0 Transitional//EN"" ""http://www.w3.org/TR/xhtml1/DTD/xhtml1-transitional.dtd"">" & vbCrLf & "<html xmlns=""http://www.w3.org/1999/xhtml"" class=""")
        ' Each token ends with a space. For example, full screen on, sidebar off, not mobile,
        ' module 3, page 7 and a custom header only give "FullScreenMode SideBarDisabled
        ' MobileDisabled 3_7 CustomHtmlHeader ". The page must be a TCAdmin.SDK.Web.UI.Page, or
        ' the casts throw InvalidCastException.
        __w.Write(CStr(IIf(TCAdmin.SDK.Web.Theme.IsFullScreenMode(), "FullScreenMode ", "FullScreenModeDisabled ")) & _
            CStr(IIf(TCAdmin.SDK.Web.Theme.IsSideBarEnabled(), "SideBarEnabled ", "SideBarDisabled ")) & _
            CStr(IIf(TCAdmin.SDK.Web.Theme.IsMobile(), "MobileEnabled ", "MobileDisabled ")) & _
            String.Format("{0}_{1} ", CType(Me.Page, TCAdmin.SDK.Web.UI.Page).ModuleId, CType(Me.Page, TCAdmin.SDK.Web.UI.Page).PageId) & _
            CStr(IIf(TCAdmin.SDK.Web.Theme.HasCustomHtmlHeader(), "CustomHtmlHeader ", String.Empty)) & _
            CStr(IIf(TCAdmin.SDK.Web.Theme.HasCustomHtmlFooter(), "CustomHtmlFooter ", String.Empty)))
        __w.Write(""">" & vbCrLf)
        parameterContainer.Controls(0).RenderControl(__w)
        __w.Write(vbCrLf & "<body class=""MainBody"">" & vbCrLf & "    ")
        parameterContainer.Controls(1).RenderControl(__w)
        __w.Write(vbCrLf & "</body>" & vbCrLf & "</html>")
    End Sub

    <DebuggerNonUserCode()>
    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize()
        Me.SetStringResourcePointer(__stringResource, 0)
        Me.__BuildControlTree(Me)
    End Sub

End Class
End Namespace
