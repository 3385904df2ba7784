Imports System.Web.UI
Imports System.Web.UI.HtmlControls

Namespace ASP
    ''' <summary>
    ''' Builds the control tree for the configuration wizard. Every Me.X field assigned below is
    ''' declared in the base class. If a control is renamed here, the matching field there must be
    ''' renamed too. The ID strings set control names in the page, so posted values and view state
    ''' map back only while those IDs stay the same.
    ''' </summary>
    <System.Runtime.CompilerServices.CompilerGlobalScope()>
    Public Class interface_configuration_usercontrols_configuration_ascx
        Inherits Global.Web.Configuration.Configuration

        ''' <summary>
        ''' This flag is shared by every instance in the application domain. The first constructor
        ''' sets it and nothing resets it, so the resource is read only once.
        ''' </summary>
        Private Shared __initialized As Boolean

        ''' <summary>
        ''' Holds whatever ReadStringResource returned on the first construction. It is typed Object
        ''' and is used here only as the argument to SetStringResourcePointer. Its content therefore
        ''' reaches the page only through the CreateResourceBasedLiteralControl calls in
        ''' __BuildControlPanelOverrides. Because it is Shared, one copy serves every instance in
        ''' the application domain.
        ''' </summary>
        Private Shared __stringResource As Object

        ''' <summary>
        ''' DebuggerNonUserCode makes the debugger step over this constructor and the build methods
        ''' below.
        ''' </summary>
        <DebuggerNonUserCode()>
        Public Sub New()
            ' The base constructor runs before AppRelativeVirtualPath is assigned on the next
            ' line, so the base class's own construction happens without that path set.
            MyBase.New()
            ' The directory of this path is the base for resolving relative URLs inside the
            ' control, so it must match where the .ascx file sits.
            Me.AppRelativeVirtualPath = "~/Interface/Configuration/UserControls/Configuration.ascx"
            ' Only the first instance reads the resource. Later instances reuse __stringResource,
            ' which FrameworkInitialize hands to each new instance.
            If Not __initialized Then
                ' __stringResource is written before __initialized becomes True. If
                ' ReadStringResource throws, the flag stays False and the exception leaves the
                ' constructor. The next instance then tries the read again, instead of finding the
                ' flag set with no resource stored behind it.
                __stringResource = Me.ReadStringResource()
                ' Once this is True, later constructors skip the read entirely, and
                ' FrameworkInitialize passes the stored object on as it is.
                __initialized = True
            End If
        End Sub

        ''' <summary>
        ''' CType throws InvalidCastException if the profile is of another type. A missing profile
        ''' comes back as Nothing.
        ''' </summary>
        Protected ReadOnly Property Profile() As System.Web.Profile.DefaultProfile
            Get
                ' Me.Context is the HttpContext of the current request, so the profile returned
                ' belongs to that request. Nothing is cached on the control, so each access reads
                ' Context again and repeats the cast.
                Return CType(Me.Context.Profile, System.Web.Profile.DefaultProfile)
            End Get
        End Property

        ''' <summary>
        ''' False turns off name-based wiring of Page_Load and similar handlers for this control. A
        ''' handler in the base class runs only if it is attached explicitly.
        ''' </summary>
        Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
            Get
                ' Returning a constant makes the answer independent of page-level settings, so
                ' every instance of this control behaves the same way with respect to automatic
                ' event wiring.
                Return False
            End Get
        End Property

        ''' <summary>
        ''' Gives typed access to the request's application object, so callers don't cast
        ''' Context.ApplicationInstance themselves. Like Profile, it reads Context again on every
        ''' call and keeps no copy.
        ''' </summary>
        Protected ReadOnly Property ApplicationInstance() As global_asax
            Get
                ' CType throws InvalidCastException if the running application instance is not
                ' global_asax.
                Return CType(Me.Context.ApplicationInstance, global_asax)
            End Get
        End Property

        ''' <summary>
        ''' Creates the logo image and stores it in the Logo field before any property is set, then
        ''' returns it so __BuildControlPanelConfiguration can place it in the first cell of the
        ''' layout table. The field and the tree hold the same object, so later code that changes
        ''' Logo changes what renders.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlLogo() As TCAdmin.SDK.Web.UI.Image
            Dim __ctrl As New TCAdmin.SDK.Web.UI.Image()
            Me.Logo = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            ' All of the Logo's settings are assigned again on every request, so it keeps no view
            ' state. The labels with fixed text below do the same.
            __ctrl.EnableViewState = False
            ' Visible is already True by default for a web control, so this line only restates the
            ' default for the logo.
            __ctrl.Visible = True
            __ctrl.ID = "Logo"
            ' The leading ~ is resolved against the application root when the URL is rendered, not
            ' against the folder named in AppRelativeVirtualPath. The logo path therefore stays
            ' the same wherever the control is placed.
            __ctrl.ImageUrl = "~/App_Themes/Default/Images/Logo.png"
            ' A single space, not an empty string, so the image still writes out an alt attribute.
            __ctrl.AlternateText = " "
            Return __ctrl
        End Function

        ''' <summary>
        ''' Builds the version label for the right-hand cell of the first layout row. No Text is
        ''' assigned here, so the label renders empty until Text is set after the tree is built.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlLabelTCAdminVersion() As TCAdmin.SDK.Web.UI.Label
            Dim __ctrl As New TCAdmin.SDK.Web.UI.Label()
            Me.LabelTCAdminVersion = __ctrl
            ' SkinID must be set before ApplyStyleSheetSkin, because the skin is chosen by SkinID.
            ' Properties assigned after the call override the skin's values. Controls that set no
            ' SkinID, such as Logo or DropDownListPrimaryIp, get the default skin for their type.
            __ctrl.SkinID = "VersionInfoLabel"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            ' Within one naming container each ID must be unique, because ASP.NET rejects
            ' duplicate IDs. A new control added to this tree needs an ID that no sibling in the
            ' same container already uses.
            __ctrl.ID = "LabelTCAdminVersion"
            Return __ctrl
        End Function

        ''' <summary>
        ''' Builds the header label that fills the second layout row, which spans both columns and
        ''' is 70 px high. No Text is given here, so the header is blank until code assigns it.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlLabelHeader() As TCAdmin.SDK.Web.UI.Label
            Dim __ctrl As New TCAdmin.SDK.Web.UI.Label()
            Me.LabelHeader = __ctrl
            __ctrl.SkinID = "Label"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "LabelHeader"
            ' HtmlEncode is off, so the header text goes out as raw HTML. Whatever sets it must
            ' supply well-formed markup.
            __ctrl.HtmlEncode = False
            Return __ctrl
        End Function

        ''' <summary>
        ''' Builds Message1, which sits alone in the 45 px row between the header and the step
        ''' panels. Only the default skin and the ID are applied, so its content comes entirely from
        ''' code that runs after construction.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlMessage1() As TCAdmin.SDK.Web.UI.Message
            Dim __ctrl As New TCAdmin.SDK.Web.UI.Message()
            Me.Message1 = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "Message1"
            Return __ctrl
        End Function

        ''' <summary>
        ''' Builds the first choice on the intro step. Text, GroupName and Checked are all assigned
        ''' after ApplyStyleSheetSkin, so a skin cannot change the caption, the group or the initial
        ''' selection.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlRadioButtonMasterServer() As TCAdmin.SDK.Web.UI.RadioButton
            Dim __ctrl As New TCAdmin.SDK.Web.UI.RadioButton()
            Me.RadioButtonMasterServer = __ctrl
            __ctrl.SkinID = "RadioButton"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "RadioButtonMasterServer"
            __ctrl.Text = "The master server"
            ' Both radio buttons share the group "ServerType", so only one can be checked. The
            ' master option starts checked, so a first visit always has a selection.
            __ctrl.GroupName = "ServerType"
            __ctrl.Checked = True
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlRadioButtonRemoteServer() As TCAdmin.SDK.Web.UI.RadioButton
            Dim __ctrl As New TCAdmin.SDK.Web.UI.RadioButton()
            Me.RadioButtonRemoteServer = __ctrl
            __ctrl.SkinID = "RadioButton"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "RadioButtonRemoteServer"
            __ctrl.Text = "A remote server"
            __ctrl.GroupName = "ServerType"
            Return __ctrl
        End Function

        ''' <summary>
        ''' Builds the intro step, a two-row table holding the master and remote radio buttons. It
        ''' is the only step panel that does not set Visible to False, so it is the step shown when
        ''' the control first renders.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlPanelIntro() As TCAdmin.SDK.Web.UI.Panel
            Dim __ctrl As New TCAdmin.SDK.Web.UI.Panel()
            Me.PanelIntro = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "PanelIntro"
            __ctrl.HorizontalAlign = WebControls.HorizontalAlign.Left
            ' Casting to IParserAccessor exposes AddParsedSubObject, which appends each object to
            ' the panel's child controls. The calls are made in output order, so the sequence of
            ' literals and controls below is the order of the rendered HTML.
            Dim __parser As IParserAccessor = __ctrl
            ' The markup is split across literals: a tag opened in one literal is closed in the
            ' next, around the child control. Inserting or moving a control must keep each pair of
            ' open and close tags balanced.
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            <table border=""0"" cellpadding=""0"" cellspacing=""0"" class=""Table"">" & vbCrLf & "                                <tr>" & vbCrLf & "                                    <td class=""FieldValue"">"))
            ' The builder runs inside this call. RadioButtonMasterServer is therefore created and
            ' assigned to its field just before it is placed between the opening td of the literal
            ' above and the closing td of the literal below.
            __parser.AddParsedSubObject(Me.__BuildControlRadioButtonMasterServer())
            __parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                                </tr>" & vbCrLf & "                                <tr>" & vbCrLf & "                                    <td class=""FieldValue"">"))
            __parser.AddParsedSubObject(Me.__BuildControlRadioButtonRemoteServer())
            ' This literal closes the second cell, its row and the table opened in the first
            ' literal. It also carries the indentation that follows the table, which is whitespace
            ' only.
            __parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                                </tr>" & vbCrLf & "                            </table>" & vbCrLf & "                        "))
            Return __ctrl
        End Function

        ''' <summary>
        ''' Builds the caption for the license key row. The caption text is set after the skin, so
        ''' it stays fixed whatever the Label skin contains.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlLabelLicenseKey() As TCAdmin.SDK.Web.UI.Label
            Dim __ctrl As New TCAdmin.SDK.Web.UI.Label()
            Me.LabelLicenseKey = __ctrl
            __ctrl.SkinID = "Label"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "LabelLicenseKey"
            __ctrl.Text = "License Key:"
            Return __ctrl
        End Function

        ''' <summary>
        ''' Builds the license key entry box, a masked box whose mask fixes both the number of entry
        ''' positions and where the dashes fall. For example, a key typed as 25 characters is
        ''' displayed with a dash after the 5th, 10th, 15th and 20th characters.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlTextBoxLicenseKey() As TCAdmin.SDK.Web.UI.MaskedTextBox
            Dim __ctrl As New TCAdmin.SDK.Web.UI.MaskedTextBox()
            Me.TextBoxLicenseKey = __ctrl
            __ctrl.SkinID = "MaskedTextBox"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "TextBoxLicenseKey"
            ' The mask has five groups of five entry positions with four dashes between them: 25
            ' characters are typed and 29 are shown.
            __ctrl.Mask = "aaaaa-aaaaa-aaaaa-aaaaa-aaaaa"
            ' The 300 px width matches TextBoxLicenseName and TextBoxLicenseCompany, so the three
            ' value boxes in this step line up as one column.
            __ctrl.Width = New WebControls.Unit(300.0R, WebControls.UnitType.Pixel)
            ' Focusing the box selects the whole key, so pasting a new key replaces the old one.
            __ctrl.SelectionOnFocus = Telerik.Web.UI.SelectionOnFocus.SelectAll
            Return __ctrl
        End Function

        ''' <summary>
        ''' Builds the caption for the name row of the license step, with fixed text applied after
        ''' the skin.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlLabelLicenseName() As TCAdmin.SDK.Web.UI.Label
            Dim __ctrl As New TCAdmin.SDK.Web.UI.Label()
            Me.LabelLicenseName = __ctrl
            __ctrl.SkinID = "Label"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "LabelLicenseName"
            __ctrl.Text = "Name:"
            Return __ctrl
        End Function

        ''' <summary>
        ''' Builds the license name box. No mask is set, unlike the key box, so this method puts no
        ''' format on what is typed.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlTextBoxLicenseName() As TCAdmin.SDK.Web.UI.TextBox
            Dim __ctrl As New TCAdmin.SDK.Web.UI.TextBox()
            Me.TextBoxLicenseName = __ctrl
            __ctrl.SkinID = "TextBox"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "TextBoxLicenseName"
            __ctrl.Width = New WebControls.Unit(300.0R, WebControls.UnitType.Pixel)
            Return __ctrl
        End Function

        ''' <summary>
        ''' Builds the caption for the company row, the last row of the license step.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlLabelLicenseCompany() As TCAdmin.SDK.Web.UI.Label
            Dim __ctrl As New TCAdmin.SDK.Web.UI.Label()
            Me.LabelLicenseCompany = __ctrl
            __ctrl.SkinID = "Label"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "LabelLicenseCompany"
            __ctrl.Text = "Company:"
            Return __ctrl
        End Function

        ''' <summary>
        ''' Builds the company box. It has the same skin and width as the name box, so the two
        ''' render alike.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlTextBoxLicenseCompany() As TCAdmin.SDK.Web.UI.TextBox
            Dim __ctrl As New TCAdmin.SDK.Web.UI.TextBox()
            Me.TextBoxLicenseCompany = __ctrl
            __ctrl.SkinID = "TextBox"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "TextBoxLicenseCompany"
            __ctrl.Width = New WebControls.Unit(300.0R, WebControls.UnitType.Pixel)
            Return __ctrl
        End Function

        ''' <summary>
        ''' Builds the license step, a three-row table pairing the key, name and company captions
        ''' with their input boxes. Each caption sits in a FieldName cell and each input in a
        ''' FieldValue cell. This is the same two-column layout the database and server steps use.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlPanelMasterLicInfo() As TCAdmin.SDK.Web.UI.Panel
            Dim __ctrl As New TCAdmin.SDK.Web.UI.Panel()
            Me.PanelMasterLicInfo = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "PanelMasterLicInfo"
            __ctrl.HorizontalAlign = WebControls.HorizontalAlign.Left
            ' Every step panel except PanelIntro starts hidden, so a first load shows only the
            ' server-type choice and the buttons. Hidden controls stay in the tree, and their
            ' fields can still be read.
            __ctrl.Visible = False
            Dim __parser As IParserAccessor = __ctrl
            ' This literal opens the table, the first row and the first FieldName cell. The
            ' closing tags arrive in the literal that follows the key caption.
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            <table border=""0"" cellpadding=""0"" cellspacing=""0"" class=""Table"">" & vbCrLf & "                                <tr>" & vbCrLf & "                                    <td class=""FieldName"">"))
            __parser.AddParsedSubObject(Me.__BuildControlLabelLicenseKey())
            __parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                                    <td class=""FieldValue"">"))
            __parser.AddParsedSubObject(Me.__BuildControlTextBoxLicenseKey())
            __parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                                </tr>" & vbCrLf & "                                <tr>" & vbCrLf & "                                    <td class=""FieldName"">"))
            __parser.AddParsedSubObject(Me.__BuildControlLabelLicenseName())
            __parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                                    <td class=""FieldValue"">"))
            __parser.AddParsedSubObject(Me.__BuildControlTextBoxLicenseName())
            __parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                                </tr>" & vbCrLf & "                                <tr>" & vbCrLf & "                                    <td class=""FieldName"">"))
            __parser.AddParsedSubObject(Me.__BuildControlLabelLicenseCompany())
            __parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                                    <td class=""FieldValue"">"))
            __parser.AddParsedSubObject(Me.__BuildControlTextBoxLicenseCompany())
            ' Closes the last cell, its row and the table. A fourth field would need its own pair
            ' of literals and controls placed before this call, so that this literal still closes
            ' the table.
            __parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                                </tr>" & vbCrLf & "                            </table>" & vbCrLf & "                        "))
            Return __ctrl
        End Function

        ''' <summary>
        ''' Builds the caption for the DBMS row at the top of the database step.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlLabelDBMS() As TCAdmin.SDK.Web.UI.Label
            Dim __ctrl As New TCAdmin.SDK.Web.UI.Label()
            Me.LabelDBMS = __ctrl
            __ctrl.SkinID = "Label"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "LabelDBMS"
            __ctrl.Text = "DBMS:"
            Return __ctrl
        End Function

        ''' <summary>
        ''' Builds the first list item. A ListItem is not a control, so it gets no ID, no skin and
        ''' no field, and code reaches it only through DropDownListDBMS.Items.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control3() As WebControls.ListItem
            Dim __ctrl As New WebControls.ListItem()
            ' SQLite is the preselected DBMS.
            __ctrl.Selected = True
            ' The Value strings differ in case from the display text ("SqLite" against "SQLite").
            ' Any comparison on SelectedValue must use the Value strings exactly.
            __ctrl.Value = "SqLite"
            ' Only Text is shown in the list. Value is what the browser posts back and what
            ' SelectedValue returns.
            __ctrl.Text = "SQLite"
            Return __ctrl
        End Function

        ''' <summary>
        ''' Builds the second DBMS item. It does not set Selected, so when nothing has been posted
        ''' the list shows SQLite, the item marked Selected in __BuildControl__control3.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control4() As WebControls.ListItem
            Dim __ctrl As New WebControls.ListItem()
            __ctrl.Value = "MySql"
            __ctrl.Text = "MySQL"
            Return __ctrl
        End Function

        ''' <summary>
        ''' Fills the collection passed in with the two DBMS items. Add appends, so SQLite becomes
        ''' index 0 and MySQL index 1, and any code reading SelectedIndex depends on that order.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control2(ByVal __ctrl As WebControls.ListItemCollection)
            __ctrl.Add(Me.__BuildControl__control3())
            __ctrl.Add(Me.__BuildControl__control4())
        End Sub

        ''' <summary>
        ''' Builds the DBMS selector for the database step. Because the list posts back when it
        ''' changes, the server sees the new choice while the same step is still on screen.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlDropDownListDBMS() As TCAdmin.SDK.Web.UI.DropDownList
            Dim __ctrl As New TCAdmin.SDK.Web.UI.DropDownList()
            Me.DropDownListDBMS = __ctrl
            __ctrl.SkinID = "DropDownList"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "DropDownListDBMS"
            ' Changing the DBMS posts the page back at once, without waiting for Next.
            __ctrl.AutoPostBack = True
            ' The items go straight into the list's own Items collection after the other
            ' properties are set. The collection is filled in place, never replaced.
            Me.__BuildControl__control2(__ctrl.Items)
            Return __ctrl
        End Function

        ''' <summary>
        ''' Builds the caption for the server row, the first row inside PlaceHolderDatabaseServer.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlLabelDatabaseServer() As TCAdmin.SDK.Web.UI.Label
            Dim __ctrl As New TCAdmin.SDK.Web.UI.Label()
            Me.LabelDatabaseServer = __ctrl
            __ctrl.SkinID = "Label"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "LabelDatabaseServer"
            __ctrl.Text = "Server:"
            Return __ctrl
        End Function

        ''' <summary>
        ''' Builds the database server box. No Width is set, unlike the license boxes, so its size
        ''' comes from the TextBox skin or the browser default.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlTextBoxDatabaseServer() As TCAdmin.SDK.Web.UI.TextBox
            Dim __ctrl As New TCAdmin.SDK.Web.UI.TextBox()
            Me.TextBoxDatabaseServer = __ctrl
            __ctrl.SkinID = "TextBox"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "TextBoxDatabaseServer"
            Return __ctrl
        End Function

        ''' <summary>
        ''' Builds the caption for the user row of the server-based database settings.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlLabelDatabaseServerUser() As TCAdmin.SDK.Web.UI.Label
            Dim __ctrl As New TCAdmin.SDK.Web.UI.Label()
            Me.LabelDatabaseServerUser = __ctrl
            __ctrl.SkinID = "Label"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "LabelDatabaseServerUser"
            __ctrl.Text = "User:"
            Return __ctrl
        End Function

        ''' <summary>
        ''' Builds the database user box, with the same plain TextBox skin as the server box.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlTextBoxDatabaseServerUser() As TCAdmin.SDK.Web.UI.TextBox
            Dim __ctrl As New TCAdmin.SDK.Web.UI.TextBox()
            Me.TextBoxDatabaseServerUser = __ctrl
            __ctrl.SkinID = "TextBox"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "TextBoxDatabaseServerUser"
            Return __ctrl
        End Function

        ''' <summary>
        ''' Builds the caption for the password row.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlLabelDatabaseServerPassword() As TCAdmin.SDK.Web.UI.Label
            Dim __ctrl As New TCAdmin.SDK.Web.UI.Label()
            Me.LabelDatabaseServerPassword = __ctrl
            __ctrl.SkinID = "Label"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "LabelDatabaseServerPassword"
            __ctrl.Text = "Password:"
            Return __ctrl
        End Function

        ''' <summary>
        ''' Builds the password box. The characters are hidden in the browser because this TextMode
        ''' renders an input of type password.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlTextBoxDatabaseServerPassword() As TCAdmin.SDK.Web.UI.TextBox
            Dim __ctrl As New TCAdmin.SDK.Web.UI.TextBox()
            Me.TextBoxDatabaseServerPassword = __ctrl
            __ctrl.SkinID = "TextBox"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "TextBoxDatabaseServerPassword"
            ' In Password mode ASP.NET does not write the Text value back into the rendered input.
            ' After any postback, such as the one a DBMS change triggers, the box shows empty and
            ' the password must be typed again.
            __ctrl.TextMode = WebControls.TextBoxMode.Password
            Return __ctrl
        End Function

        ''' <summary>
        ''' Builds the caption for the database name row.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlLabelDatabaseName() As TCAdmin.SDK.Web.UI.Label
            Dim __ctrl As New TCAdmin.SDK.Web.UI.Label()
            Me.LabelDatabaseName = __ctrl
            __ctrl.SkinID = "Label"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "LabelDatabaseName"
            __ctrl.Text = "Database:"
            Return __ctrl
        End Function

        ''' <summary>
        ''' Builds the database name box, the fourth row of the server-based set.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlTextBoxDatabaseName() As TCAdmin.SDK.Web.UI.TextBox
            Dim __ctrl As New TCAdmin.SDK.Web.UI.TextBox()
            Me.TextBoxDatabaseName = __ctrl
            __ctrl.SkinID = "TextBox"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "TextBoxDatabaseName"
            Return __ctrl
        End Function

        ''' <summary>
        ''' Builds the caption for the extra parameters row of the server-based set.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlLabelDatabaseServerAdditionalParameters() As TCAdmin.SDK.Web.UI.Label
            Dim __ctrl As New TCAdmin.SDK.Web.UI.Label()
            Me.LabelDatabaseServerAdditionalParameters = __ctrl
            __ctrl.SkinID = "Label"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "LabelDatabaseServerAdditionalParameters"
            __ctrl.Text = "Additional Parameters:"
            Return __ctrl
        End Function

        ''' <summary>
        ''' Builds the additional parameters box for server-based databases. The file-based rows
        ''' have their own box, TextBoxDatabaseFileAdditionalParameters, so the two values are kept
        ''' in separate controls.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlTextBoxDatabaseServerAdditionalParameters() As TCAdmin.SDK.Web.UI.TextBox
            Dim __ctrl As New TCAdmin.SDK.Web.UI.TextBox()
            Me.TextBoxDatabaseServerAdditionalParameters = __ctrl
            __ctrl.SkinID = "TextBox"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "TextBoxDatabaseServerAdditionalParameters"
            Return __ctrl
        End Function

        ''' <summary>
        ''' Groups the five rows for a database reached over the network: server, user, password,
        ''' database name and additional parameters. A PlaceHolder writes no tag of its own, so
        ''' changing its Visible shows or hides all five rows together and leaves no empty element
        ''' in the table.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlPlaceHolderDatabaseServer() As TCAdmin.SDK.Web.UI.PlaceHolder
            Dim __ctrl As New TCAdmin.SDK.Web.UI.PlaceHolder()
            Me.PlaceHolderDatabaseServer = __ctrl
            ' Unlike the panels and labels, this placeholder gets no ApplyStyleSheetSkin call, so
            ' no skin is applied to it.
            __ctrl.ID = "PlaceHolderDatabaseServer"
            Dim __parser As IParserAccessor = __ctrl
            ' This placeholder emits only <tr> rows and has no table of its own, so it must stay
            ' inside PanelDBConnection's table.
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    <tr>" & vbCrLf & "                                        <td class=""FieldName"">"))
            __parser.AddParsedSubObject(Me.__BuildControlLabelDatabaseServer())
            __parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                                        <td class=""FieldValue"">"))
            __parser.AddParsedSubObject(Me.__BuildControlTextBoxDatabaseServer())
            __parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                                    </tr>" & vbCrLf & "                                    <tr>" & vbCrLf & "                                        <td class=""FieldName"">"))
            __parser.AddParsedSubObject(Me.__BuildControlLabelDatabaseServerUser())
            __parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                                        <td class=""FieldValue"">"))
            __parser.AddParsedSubObject(Me.__BuildControlTextBoxDatabaseServerUser())
            __parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                                    </tr>" & vbCrLf & "                                    <tr>" & vbCrLf & "                                        <td class=""FieldName"">"))
            __parser.AddParsedSubObject(Me.__BuildControlLabelDatabaseServerPassword())
            __parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                                        <td class=""FieldValue"">"))
            __parser.AddParsedSubObject(Me.__BuildControlTextBoxDatabaseServerPassword())
            __parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                                    </tr>" & vbCrLf & "                                    <tr>" & vbCrLf & "                                        <td class=""FieldName"">"))
            __parser.AddParsedSubObject(Me.__BuildControlLabelDatabaseName())
            __parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                                        <td class=""FieldValue"">"))
            __parser.AddParsedSubObject(Me.__BuildControlTextBoxDatabaseName())
            __parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                                    </tr>" & vbCrLf & "                                    <tr>" & vbCrLf & "                                        <td class=""FieldName"">"))
            __parser.AddParsedSubObject(Me.__BuildControlLabelDatabaseServerAdditionalParameters())
            __parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                                        <td class=""FieldValue"">"))
            __parser.AddParsedSubObject(Me.__BuildControlTextBoxDatabaseServerAdditionalParameters())
            ' This literal closes the fifth row and ends with indentation only. The table itself
            ' is closed later by PanelDBConnection.
            __parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                                    </tr>" & vbCrLf & "                                "))
            Return __ctrl
        End Function

        ''' <summary>
        ''' Builds the caption for the database file row.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlLabelDatabaseFile() As TCAdmin.SDK.Web.UI.Label
            Dim __ctrl As New TCAdmin.SDK.Web.UI.Label()
            Me.LabelDatabaseFile = __ctrl
            __ctrl.SkinID = "Label"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "LabelDatabaseFile"
            __ctrl.Text = "Database File:"
            Return __ctrl
        End Function

        ''' <summary>
        ''' Builds the database file box. No Width is set, so its size comes from the skin or the
        ''' browser default.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlTextBoxDatabaseFile() As TCAdmin.SDK.Web.UI.TextBox
            Dim __ctrl As New TCAdmin.SDK.Web.UI.TextBox()
            Me.TextBoxDatabaseFile = __ctrl
            __ctrl.SkinID = "TextBox"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "TextBoxDatabaseFile"
            Return __ctrl
        End Function

        ''' <summary>
        ''' Builds the caption for the extra parameters row of the file-based set. It shows the same
        ''' text as the server-based caption.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlLabelDatabaseFileAdditionalParameters() As TCAdmin.SDK.Web.UI.Label
            Dim __ctrl As New TCAdmin.SDK.Web.UI.Label()
            Me.LabelDatabaseFileAdditionalParameters = __ctrl
            __ctrl.SkinID = "Label"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "LabelDatabaseFileAdditionalParameters"
            __ctrl.Text = "Additional Parameters:"
            Return __ctrl
        End Function

        ''' <summary>
        ''' Builds the additional parameters box for file-based databases, kept apart from the
        ''' server-based box of the same purpose.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlTextBoxDatabaseFileAdditionalParameters() As TCAdmin.SDK.Web.UI.TextBox
            Dim __ctrl As New TCAdmin.SDK.Web.UI.TextBox()
            Me.TextBoxDatabaseFileAdditionalParameters = __ctrl
            __ctrl.SkinID = "TextBox"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "TextBoxDatabaseFileAdditionalParameters"
            Return __ctrl
        End Function

        ''' <summary>
        ''' Groups the two rows for a file-based database: the file path and its own additional
        ''' parameters. Like PlaceHolderDatabaseServer it emits bare rows, so it relies on the table
        ''' opened by PanelDBConnection.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlPlaceHolderDatabaseFile() As TCAdmin.SDK.Web.UI.PlaceHolder
            Dim __ctrl As New TCAdmin.SDK.Web.UI.PlaceHolder()
            Me.PlaceHolderDatabaseFile = __ctrl
            __ctrl.ID = "PlaceHolderDatabaseFile"
            Dim __parser As IParserAccessor = __ctrl
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    <tr>" & vbCrLf & "                                        <td class=""FieldName"">"))
            __parser.AddParsedSubObject(Me.__BuildControlLabelDatabaseFile())
            __parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                                        <td class=""FieldValue"">"))
            __parser.AddParsedSubObject(Me.__BuildControlTextBoxDatabaseFile())
            __parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                                    </tr>" & vbCrLf & "                                    <tr>" & vbCrLf & "                                        <td class=""FieldName"">"))
            __parser.AddParsedSubObject(Me.__BuildControlLabelDatabaseFileAdditionalParameters())
            __parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                                        <td class=""FieldValue"">"))
            __parser.AddParsedSubObject(Me.__BuildControlTextBoxDatabaseFileAdditionalParameters())
            __parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                                    </tr>" & vbCrLf & "                                "))
            Return __ctrl
        End Function

        ''' <summary>
        ''' Builds the database step. Its table holds the DBMS row followed by both placeholders, so
        ''' with both left visible all seven database rows would render at once.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlPanelDBConnection() As TCAdmin.SDK.Web.UI.Panel
            Dim __ctrl As New TCAdmin.SDK.Web.UI.Panel()
            Me.PanelDBConnection = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "PanelDBConnection"
            __ctrl.HorizontalAlign = WebControls.HorizontalAlign.Left
            __ctrl.Visible = False
            Dim __parser As IParserAccessor = __ctrl
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            <table border=""0"" cellpadding=""0"" cellspacing=""0"" class=""Table"">" & vbCrLf & "                                <tr>" & vbCrLf & "                                    <td class=""FieldName"">"))
            __parser.AddParsedSubObject(Me.__BuildControlLabelDBMS())
            __parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                                    <td class=""FieldValue"">"))
            __parser.AddParsedSubObject(Me.__BuildControlDropDownListDBMS())
            ' This literal closes the DBMS row. Each placeholder then starts with a fresh tr, and
            ' the table stays balanced whichever placeholder is hidden.
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    </td>" & vbCrLf & "                                </tr>" & vbCrLf & "                                "))
            ' Both placeholders are always added, in this order, and neither is hidden here. Which
            ' set of database rows shows depends on Visible being changed after the tree is built.
            __parser.AddParsedSubObject(Me.__BuildControlPlaceHolderDatabaseServer())
            ' Only whitespace separates the two placeholders, so hiding either one removes its
            ' rows without leaving a gap element between them.
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
            __parser.AddParsedSubObject(Me.__BuildControlPlaceHolderDatabaseFile())
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            </table>" & vbCrLf & "                        "))
            Return __ctrl
        End Function

        ''' <summary>
        ''' Builds the caption for the first row of the server details step. Its text reads Primary
        ''' IP while the field is named LabelMonitorIp.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlLabelMonitorIp() As TCAdmin.SDK.Web.UI.Label
            Dim __ctrl As New TCAdmin.SDK.Web.UI.Label()
            Me.LabelMonitorIp = __ctrl
            __ctrl.SkinID = "Label"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "LabelMonitorIp"
            __ctrl.Text = "Primary IP:"
            __ctrl.EnableViewState = False
            Return __ctrl
        End Function

        ''' <summary>
        ''' Builds the primary IP selector. No items and no SkinID are set, so the list is empty
        ''' until code fills it after the tree is built, and only the default DropDownList skin
        ''' applies.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlDropDownListPrimaryIp() As TCAdmin.SDK.Web.UI.DropDownList
            Dim __ctrl As New TCAdmin.SDK.Web.UI.DropDownList()
            Me.DropDownListPrimaryIp = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "DropDownListPrimaryIp"
            __ctrl.ToolTip = "The server's primary IP. This IP must be configured in the server's network settings."
            Return __ctrl
        End Function

        ''' <summary>
        ''' Builds the caption for the external firewall IP row.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlLabelFirewallIp() As TCAdmin.SDK.Web.UI.Label
            Dim __ctrl As New TCAdmin.SDK.Web.UI.Label()
            Me.LabelFirewallIp = __ctrl
            __ctrl.SkinID = "Label"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "LabelFirewallIp"
            __ctrl.EnableViewState = False
            __ctrl.Text = "Router/Hardware Firewall IP:"
            Return __ctrl
        End Function

        ''' <summary>
        ''' Builds the external IP box. Its tooltip says a blank value means there is no hardware
        ''' firewall, so an empty Text is an expected input for this field.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlTextBoxFirewallIp() As TCAdmin.SDK.Web.UI.TextBox
            Dim __ctrl As New TCAdmin.SDK.Web.UI.TextBox()
            Me.TextBoxFirewallIp = __ctrl
            __ctrl.SkinID = "TextBox"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "TextBoxFirewallIp"
            __ctrl.ToolTip = "If this server is behind a hardware firewall enter the external IP. Leave blank if there is no hardware firewall configured."
            Return __ctrl
        End Function

        ''' <summary>
        ''' Builds the caption for the standard port row.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlLabelStandardPort() As TCAdmin.SDK.Web.UI.Label
            Dim __ctrl As New TCAdmin.SDK.Web.UI.Label()
            Me.LabelStandardPort = __ctrl
            __ctrl.SkinID = "Label"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "LabelStandardPort"
            __ctrl.EnableViewState = False
            __ctrl.Text = "Standard Port:"
            Return __ctrl
        End Function

        ''' <summary>
        ''' Builds the standard port box. Its number format comes from the NumericTextBoxUInt skin
        ''' applied here, and this method sets no value, minimum or maximum.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlNumericTextBoxStandardPort() As TCAdmin.SDK.Web.UI.NumericTextBox
            Dim __ctrl As New TCAdmin.SDK.Web.UI.NumericTextBox()
            Me.NumericTextBoxStandardPort = __ctrl
            __ctrl.SkinID = "NumericTextBoxUInt"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "NumericTextBoxStandardPort"
            __ctrl.ToolTip = "The port used by the TCAdmin monitor for standard connections. This port is used for http uploads and downloads."
            Return __ctrl
        End Function

        ''' <summary>
        ''' Builds the caption for the secure port row.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlLabelSecurePort() As TCAdmin.SDK.Web.UI.Label
            Dim __ctrl As New TCAdmin.SDK.Web.UI.Label()
            Me.LabelSecurePort = __ctrl
            __ctrl.SkinID = "Label"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "LabelSecurePort"
            __ctrl.Text = "Secure Port:"
            __ctrl.EnableViewState = False
            Return __ctrl
        End Function

        ''' <summary>
        ''' Builds the secure port box. It uses the same NumericTextBoxUInt skin as the standard
        ''' port box, so a change to that skin affects both port fields.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlNumericTextBoxSecurePort() As TCAdmin.SDK.Web.UI.NumericTextBox
            Dim __ctrl As New TCAdmin.SDK.Web.UI.NumericTextBox()
            Me.NumericTextBoxSecurePort = __ctrl
            __ctrl.SkinID = "NumericTextBoxUInt"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "NumericTextBoxSecurePort"
            __ctrl.ToolTip = "The port used by the TCAdmin monitor for secure connections."
            Return __ctrl
        End Function

        ''' <summary>
        ''' Builds the name cell of the Windows Firewall row. An HtmlTableCell created with "td"
        ''' renders a td element, and as a server control it can be a child of the server row
        ''' TRWindowsFirewall.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control6() As HtmlTableCell
            ' The empty FieldName cell keeps the two-column layout, so the checkbox lines up under
            ' the value column.
            Dim __ctrl As New HtmlTableCell("td")
            ' HtmlTableCell has no CssClass property, so the class is set through
            ' IAttributeAccessor.SetAttribute. It is stored with the cell's attributes and written
            ' out as class="FieldName".
            CType(__ctrl, IAttributeAccessor).SetAttribute("class", "FieldName")
            Dim __parser As IParserAccessor = __ctrl
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    "))
            Return __ctrl
        End Function

        ''' <summary>
        ''' Builds the Windows Firewall checkbox. Checked is not set, so the box starts unticked.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlCheckBoxWindowsFirewallSupport() As TCAdmin.SDK.Web.UI.CheckBox
            Dim __ctrl As New TCAdmin.SDK.Web.UI.CheckBox()
            Me.CheckBoxWindowsFirewallSupport = __ctrl
            __ctrl.SkinID = "CheckBox"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "CheckBoxWindowsFirewallSupport"
            __ctrl.Text = "Enable support for Windows Firewall"
            __ctrl.ToolTip = "If enabled, required ports will be opened in Windows Firewall automatically."
            Return __ctrl
        End Function

        ''' <summary>
        ''' Builds the value cell of the Windows Firewall row, with the checkbox between two
        ''' whitespace literals.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control7() As HtmlTableCell
            Dim __ctrl As New HtmlTableCell("td")
            CType(__ctrl, IAttributeAccessor).SetAttribute("class", "FieldValue")
            Dim __parser As IParserAccessor = __ctrl
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        "))
            __parser.AddParsedSubObject(Me.__BuildControlCheckBoxWindowsFirewallSupport())
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    "))
            Return __ctrl
        End Function

        ''' <summary>
        ''' Adds the name cell and then the value cell, so the name column renders first, matching
        ''' the literal rows of the same table.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control5(ByVal __ctrl As HtmlTableCellCollection)
            __ctrl.Add(Me.__BuildControl__control6())
            __ctrl.Add(Me.__BuildControl__control7())
        End Sub

        ''' <summary>
        ''' This is a server-side row with an ID, so the whole row can be hidden as one unit.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlTRWindowsFirewall() As HtmlTableRow
            ' An HtmlTableRow accepts only HtmlTableCell children, so the row is filled through
            ' its Cells collection instead of AddParsedSubObject.
            Dim __ctrl As New HtmlTableRow()
            Me.TRWindowsFirewall = __ctrl
            __ctrl.ID = "TRWindowsFirewall"
            Me.__BuildControl__control5(__ctrl.Cells)
            Return __ctrl
        End Function

        ''' <summary>
        ''' Builds the uPnP checkbox. Checked is not set, so it starts unticked.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlCheckBoxuPnPRouterSupport() As TCAdmin.SDK.Web.UI.CheckBox
            Dim __ctrl As New TCAdmin.SDK.Web.UI.CheckBox()
            Me.CheckBoxuPnPRouterSupport = __ctrl
            __ctrl.SkinID = "CheckBox"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "CheckBoxuPnPRouterSupport"
            __ctrl.Text = "Enable support for uPnP port forwarding"
            ' This tooltip contains HTML tags, unlike the plain-text tooltips on the other
            ' checkboxes in this step.
            __ctrl.ToolTip = "If enabled, required ports will be forward in the router/firewall automatically.<br/><span style='color:red;'>Only enable if the server is behind a router or hardware firewall with uPnP enabled. </span>"
            Return __ctrl
        End Function

        ''' <summary>
        ''' Builds the empty name cell of the custom certificate row, set up the same way as the one
        ''' in the Windows Firewall row.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control9() As HtmlTableCell
            Dim __ctrl As New HtmlTableCell("td")
            CType(__ctrl, IAttributeAccessor).SetAttribute("class", "FieldName")
            Dim __parser As IParserAccessor = __ctrl
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    "))
            Return __ctrl
        End Function

        ''' <summary>
        ''' Builds the checkbox that turns on a custom server certificate. It lives in
        ''' TRUseCustomCert, which starts hidden, so the box does not render until that row is
        ''' shown.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlCheckBoxCustomCertificate() As TCAdmin.SDK.Web.UI.CheckBox
            Dim __ctrl As New TCAdmin.SDK.Web.UI.CheckBox()
            Me.CheckBoxCustomCertificate = __ctrl
            __ctrl.SkinID = "CheckBox"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "CheckBoxCustomCertificate"
            __ctrl.Text = "Use custom server certificate"
            ' Ticking this box posts back at once.
            __ctrl.AutoPostBack = True
            Return __ctrl
        End Function

        ''' <summary>
        ''' Builds the value cell that wraps CheckBoxCustomCertificate between whitespace literals.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control10() As HtmlTableCell
            Dim __ctrl As New HtmlTableCell("td")
            CType(__ctrl, IAttributeAccessor).SetAttribute("class", "FieldValue")
            Dim __parser As IParserAccessor = __ctrl
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        "))
            __parser.AddParsedSubObject(Me.__BuildControlCheckBoxCustomCertificate())
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    "))
            Return __ctrl
        End Function

        ''' <summary>
        ''' Adds the empty name cell first and the checkbox cell second, keeping the two-column
        ''' order.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control8(ByVal __ctrl As HtmlTableCellCollection)
            __ctrl.Add(Me.__BuildControl__control9())
            __ctrl.Add(Me.__BuildControl__control10())
        End Sub

        ''' <summary>
        ''' This row starts hidden, as does TRCustomCert, so neither certificate option renders
        ''' until its Visible is set.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlTRUseCustomCert() As HtmlTableRow
            ' Setting Visible on the row hides both of its cells and the checkbox inside them with
            ' one assignment.
            Dim __ctrl As New HtmlTableRow()
            Me.TRUseCustomCert = __ctrl
            __ctrl.ID = "TRUseCustomCert"
            __ctrl.Visible = False
            Me.__BuildControl__control8(__ctrl.Cells)
            Return __ctrl
        End Function

        ''' <summary>
        ''' Builds the caption for the certificate list row.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlLabelCustomCertificate() As TCAdmin.SDK.Web.UI.Label
            Dim __ctrl As New TCAdmin.SDK.Web.UI.Label()
            Me.LabelCustomCertificate = __ctrl
            __ctrl.SkinID = "Label"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "LabelCustomCertificate"
            __ctrl.Text = "Certificate:"
            __ctrl.EnableViewState = False
            Return __ctrl
        End Function

        ''' <summary>
        ''' Builds the name cell of the certificate row. Unlike the other server-side name cells in
        ''' this step, it holds a caption, with whitespace literals on both sides.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control12() As HtmlTableCell
            Dim __ctrl As New HtmlTableCell("td")
            CType(__ctrl, IAttributeAccessor).SetAttribute("class", "FieldName")
            Dim __parser As IParserAccessor = __ctrl
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        "))
            __parser.AddParsedSubObject(Me.__BuildControlLabelCustomCertificate())
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    "))
            Return __ctrl
        End Function

        ''' <summary>
        ''' Builds the certificate selector. No items are set here, so the list is empty until code
        ''' fills it.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlDropDownListCertificates() As TCAdmin.SDK.Web.UI.DropDownList
            Dim __ctrl As New TCAdmin.SDK.Web.UI.DropDownList()
            Me.DropDownListCertificates = __ctrl
            __ctrl.SkinID = "DropDownList"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "DropDownListCertificates"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control13() As HtmlTableCell
            Dim __ctrl As New HtmlTableCell("td")
            CType(__ctrl, IAttributeAccessor).SetAttribute("class", "FieldValue")
            ' Unlike the other cells, no whitespace literals surround the dropdown, so the cell
            ' holds only the dropdown.
            Dim __dropDown As TCAdmin.SDK.Web.UI.DropDownList = Me.__BuildControlDropDownListCertificates()
            Dim __parser As IParserAccessor = __ctrl
            __parser.AddParsedSubObject(__dropDown)
            Return __ctrl
        End Function

        ''' <summary>
        ''' Adds the caption cell and then the list cell to the certificate row.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control11(ByVal __ctrl As HtmlTableCellCollection)
            __ctrl.Add(Me.__BuildControl__control12())
            __ctrl.Add(Me.__BuildControl__control13())
        End Sub

        ''' <summary>
        ''' Builds the row that holds the certificate list. It starts hidden separately from
        ''' TRUseCustomCert, so showing the checkbox row does not by itself show this one.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlTRCustomCert() As HtmlTableRow
            Dim __ctrl As New HtmlTableRow()
            Me.TRCustomCert = __ctrl
            __ctrl.ID = "TRCustomCert"
            __ctrl.Visible = False
            Me.__BuildControl__control11(__ctrl.Cells)
            Return __ctrl
        End Function

        ''' <summary>
        ''' Builds the server details step in one table. It has four caption and value rows, then
        ''' the Windows Firewall server row, then a literal uPnP row, then the two hidden
        ''' certificate rows.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlPanelServerDetails() As TCAdmin.SDK.Web.UI.Panel
            Dim __ctrl As New TCAdmin.SDK.Web.UI.Panel()
            Me.PanelServerDetails = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "PanelServerDetails"
            __ctrl.HorizontalAlign = WebControls.HorizontalAlign.Left
            __ctrl.Visible = False
            Dim __parser As IParserAccessor = __ctrl
            ' This literal opens the table and the first name cell. Unlike the license step, the
            ' literals here put line breaks and indentation inside each cell, around the control.
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            <table border=""0"" cellpadding=""0"" cellspacing=""0"" class=""Table"">" & vbCrLf & "                                <tr>" & vbCrLf & "                                    <td class=""FieldName"">" & vbCrLf & "                                        "))
            __parser.AddParsedSubObject(Me.__BuildControlLabelMonitorIp())
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    </td>" & vbCrLf & "                                    <td class=""FieldValue"">" & vbCrLf & "                                        "))
            __parser.AddParsedSubObject(Me.__BuildControlDropDownListPrimaryIp())
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    </td>" & vbCrLf & "                                </tr>" & vbCrLf & "                                <tr>" & vbCrLf & "                                    <td class=""FieldName"">" & vbCrLf & "                                        "))
            __parser.AddParsedSubObject(Me.__BuildControlLabelFirewallIp())
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    </td>" & vbCrLf & "                                    <td class=""FieldValue"">" & vbCrLf & "                                        "))
            __parser.AddParsedSubObject(Me.__BuildControlTextBoxFirewallIp())
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    </td>" & vbCrLf & "                                </tr>" & vbCrLf & "                                <tr>" & vbCrLf & "                                    <td class=""FieldName"">" & vbCrLf & "                                        "))
            __parser.AddParsedSubObject(Me.__BuildControlLabelStandardPort())
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    </td>" & vbCrLf & "                                    <td class=""FieldValue"">" & vbCrLf & "                                        "))
            __parser.AddParsedSubObject(Me.__BuildControlNumericTextBoxStandardPort())
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    </td>" & vbCrLf & "                                </tr>" & vbCrLf & "                                <tr>" & vbCrLf & "                                    <td class=""FieldName"">" & vbCrLf & "                                        "))
            __parser.AddParsedSubObject(Me.__BuildControlLabelSecurePort())
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    </td>" & vbCrLf & "                                    <td class=""FieldValue"">" & vbCrLf & "                                        "))
            __parser.AddParsedSubObject(Me.__BuildControlNumericTextBoxSecurePort())
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    </td>" & vbCrLf & "                                </tr>" & vbCrLf & "                                "))
            ' The literal before this call ends with a closing tr and the next literal begins a
            ' new tr. The server row therefore sits between complete rows, and the table stays
            ' balanced.
            __parser.AddParsedSubObject(Me.__BuildControlTRWindowsFirewall())
            ' The uPnP row's empty name cell is literal markup, not a server row. Unlike the
            ' Windows Firewall row, the uPnP row can't be hidden as a whole.
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                <tr>" & vbCrLf & "                                    <td class=""FieldName"">" & vbCrLf & "                                    </td>" & vbCrLf & "                                    <td class=""FieldValue"">" & vbCrLf & "                                        "))
            __parser.AddParsedSubObject(Me.__BuildControlCheckBoxuPnPRouterSupport())
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    </td>" & vbCrLf & "                                </tr>" & vbCrLf & "                                "))
            ' Both certificate rows come after the uPnP row and before the table closes, in this
            ' order, so the checkbox row renders above the certificate list row.
            __parser.AddParsedSubObject(Me.__BuildControlTRUseCustomCert())
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
            __parser.AddParsedSubObject(Me.__BuildControlTRCustomCert())
            ' This literal closes the table opened in the first literal of this method. The server
            ' rows add no table tags of their own.
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            </table>" & vbCrLf & "                        "))
            Return __ctrl
        End Function

        ''' <summary>
        ''' Builds the first restart choice on the finish step. Its caption, group and checked state
        ''' are all set after the skin.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlRadioButtonRestartMonitor() As TCAdmin.SDK.Web.UI.RadioButton
            Dim __ctrl As New TCAdmin.SDK.Web.UI.RadioButton()
            Me.RadioButtonRestartMonitor = __ctrl
            __ctrl.SkinID = "RadioButton"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "RadioButtonRestartMonitor"
            __ctrl.Text = "Restart the monitor (recommended)"
            ' The "Restart" group is separate from "ServerType", so choosing a restart option
            ' leaves the server-type choice alone. The restart option starts checked, so one of
            ' the two is always selected.
            __ctrl.GroupName = "Restart"
            __ctrl.Checked = True
            Return __ctrl
        End Function

        ''' <summary>
        ''' Builds the second restart choice. Checked is left at False.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlRadioButtonDontRestartMonitor() As TCAdmin.SDK.Web.UI.RadioButton
            Dim __ctrl As New TCAdmin.SDK.Web.UI.RadioButton()
            Me.RadioButtonDontRestartMonitor = __ctrl
            __ctrl.SkinID = "RadioButton"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "RadioButtonDontRestartMonitor"
            __ctrl.Text = "Don't restart the monitor"
            __ctrl.GroupName = "Restart"
            Return __ctrl
        End Function

        ''' <summary>
        ''' Builds the finish step holding the two restart choices. Its cells carry no class, unlike
        ''' the FieldName and FieldValue cells of the other steps.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlPanelFinish() As TCAdmin.SDK.Web.UI.Panel
            Dim __ctrl As New TCAdmin.SDK.Web.UI.Panel()
            Me.PanelFinish = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "PanelFinish"
            __ctrl.HorizontalAlign = WebControls.HorizontalAlign.Left
            __ctrl.Visible = False
            Dim __parser As IParserAccessor = __ctrl
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            <table border=""0"" cellpadding=""0"" cellspacing=""0"" class=""Table"">" & vbCrLf & "                                <tr>" & vbCrLf & "                                    <td>"))
            __parser.AddParsedSubObject(Me.__BuildControlRadioButtonRestartMonitor())
            __parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                                </tr>" & vbCrLf & "                                <tr>" & vbCrLf & "                                    <td>"))
            __parser.AddParsedSubObject(Me.__BuildControlRadioButtonDontRestartMonitor())
            __parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                                </tr>" & vbCrLf & "                            </table>" & vbCrLf & "                        "))
            Return __ctrl
        End Function

        ''' <summary>
        ''' Builds the instructions label at the top of the remote configuration step. No Text is
        ''' set here, so the label is empty until code assigns it.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlLabelConfigFileInstructions() As TCAdmin.SDK.Web.UI.Label
            Dim __ctrl As New TCAdmin.SDK.Web.UI.Label()
            Me.LabelConfigFileInstructions = __ctrl
            __ctrl.SkinID = "Label"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "LabelConfigFileInstructions"
            ' HtmlEncode is off here as well, so the instructions text renders as raw HTML.
            __ctrl.HtmlEncode = False
            Return __ctrl
        End Function

        ''' <summary>
        ''' Builds the caption for the config file upload row.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlLabelConfigFile() As TCAdmin.SDK.Web.UI.Label
            Dim __ctrl As New TCAdmin.SDK.Web.UI.Label()
            Me.LabelConfigFile = __ctrl
            __ctrl.SkinID = "Label"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "LabelConfigFile"
            __ctrl.Text = "Config File:"
            Return __ctrl
        End Function

        ''' <summary>
        ''' Builds the upload box for a config file. It is the plain ASP.NET FileUpload, not a
        ''' TCAdmin.SDK type, and it has no SkinID, so at most the default FileUpload skin applies.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlFileUploadConfigFile() As WebControls.FileUpload
            Dim __ctrl As New WebControls.FileUpload()
            Me.FileUploadConfigFile = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "FileUploadConfigFile"
            Return __ctrl
        End Function

        ''' <summary>
        ''' Builds the remote configuration step. An instructions row spans both columns, then a
        ''' single row pairs the caption with the upload box.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlPanelRemoteConfig() As TCAdmin.SDK.Web.UI.Panel
            Dim __ctrl As New TCAdmin.SDK.Web.UI.Panel()
            Me.PanelRemoteConfig = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "PanelRemoteConfig"
            __ctrl.HorizontalAlign = WebControls.HorizontalAlign.Left
            __ctrl.Visible = False
            Dim __parser As IParserAccessor = __ctrl
            ' colspan="2" lets the instructions cell span both the name and value columns, so long
            ' text is not squeezed into the value column.
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            <table border=""0"" cellpadding=""0"" cellspacing=""0"" class=""Table"">" & vbCrLf & "                                <tr>" & vbCrLf & "                                    <td class=""FieldValue"" colspan=""2"">"))
            __parser.AddParsedSubObject(Me.__BuildControlLabelConfigFileInstructions())
            __parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                                </tr>" & vbCrLf & "                                <tr>" & vbCrLf & "                                    <td class=""FieldName"">"))
            __parser.AddParsedSubObject(Me.__BuildControlLabelConfigFile())
            __parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                                    <td class=""FieldValue"">"))
            __parser.AddParsedSubObject(Me.__BuildControlFileUploadConfigFile())
            __parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                                </tr>" & vbCrLf & "                            </table>" & vbCrLf & "                        "))
            Return __ctrl
        End Function

        ''' <summary>
        ''' Builds the caption for the restricted files row, the first row of the overrides step.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlLabelRestrictedFiles() As TCAdmin.SDK.Web.UI.Label
            Dim __ctrl As New TCAdmin.SDK.Web.UI.Label()
            Me.LabelRestrictedFiles = __ctrl
            __ctrl.SkinID = "Label"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "LabelRestrictedFiles"
            __ctrl.EnableViewState = False
            __ctrl.Text = "Restricted Files:"
            Return __ctrl
        End Function

        ''' <summary>
        ''' Builds the restricted files box. Its tooltip describes the value as file names separated
        ''' by ; with wildcards allowed, for example app.exe;mod*.dll.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlTextBoxRestrictedFiles() As TCAdmin.SDK.Web.UI.TextBox
            Dim __ctrl As New TCAdmin.SDK.Web.UI.TextBox()
            Me.TextBoxRestrictedFiles = __ctrl
            __ctrl.SkinID = "TextBox"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "TextBoxRestrictedFiles"
            __ctrl.ToolTip = "The files that will always be restricted. These can't be uploaded, downloaded, modified or deleted. Specify more than one file by separating them with <b>;</b> Wildcards are supported. For example: app.exe;mod*.dll;game*.dll;pak?.pk?"
            Return __ctrl
        End Function

        ''' <summary>
        ''' Builds the first override checkbox. Like every checkbox in this step, it does not set
        ''' Checked and so starts unticked.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlCheckBoxPreventServiceChanges() As TCAdmin.SDK.Web.UI.CheckBox
            Dim __ctrl As New TCAdmin.SDK.Web.UI.CheckBox()
            Me.CheckBoxPreventServiceChanges = __ctrl
            __ctrl.SkinID = "CheckBox"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "CheckBoxPreventServiceChanges"
            __ctrl.Text = "Disable changes to the service settings (paths and executable file)"
            __ctrl.ToolTip = "Prevent a service's executable file and paths from being changed in the service settings."
            Return __ctrl
        End Function

        ''' <summary>
        ''' Builds the checkbox for manual services, the second checkbox placed between resource
        ''' slices.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlCheckBoxDisableManualServices() As TCAdmin.SDK.Web.UI.CheckBox
            Dim __ctrl As New TCAdmin.SDK.Web.UI.CheckBox()
            Me.CheckBoxDisableManualServices = __ctrl
            __ctrl.SkinID = "CheckBox"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "CheckBoxDisableManualServices"
            __ctrl.Text = "Disable manual services"
            __ctrl.ToolTip = "Prevent a manual service from being created."
            Return __ctrl
        End Function

        ''' <summary>
        ''' Builds the checkbox for custom FTP directories, placed after the slice at offset 652.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlCheckBoxDisableCustomFtpDirectories() As TCAdmin.SDK.Web.UI.CheckBox
            Dim __ctrl As New TCAdmin.SDK.Web.UI.CheckBox()
            Me.CheckBoxDisableCustomFtpDirectories = __ctrl
            __ctrl.SkinID = "CheckBox"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "CheckBoxDisableCustomFtpDirectories"
            __ctrl.Text = "Disable custom FTP directories"
            __ctrl.ToolTip = "Disable custom FTP directories for all users."
            Return __ctrl
        End Function

        ''' <summary>
        ''' Builds the checkbox for service executables, the last one before the Linux server row.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlCheckBoxRestrictServiceExecutables() As TCAdmin.SDK.Web.UI.CheckBox
            Dim __ctrl As New TCAdmin.SDK.Web.UI.CheckBox()
            Me.CheckBoxRestrictServiceExecutables = __ctrl
            __ctrl.SkinID = "CheckBox"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "CheckBoxRestrictServiceExecutables"
            __ctrl.Text = "Restrict service executables"
            __ctrl.ToolTip = "The service's executable will always be restricted. The file can't be downloaded, modified or deleted."
            Return __ctrl
        End Function

        ''' <summary>
        ''' Builds the empty name cell of the Linux executables row.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control15() As HtmlTableCell
            Dim __ctrl As New HtmlTableCell("td")
            CType(__ctrl, IAttributeAccessor).SetAttribute("class", "FieldName")
            Dim __parser As IParserAccessor = __ctrl
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    "))
            Return __ctrl
        End Function

        ''' <summary>
        ''' Builds the Linux executables checkbox. It starts unticked.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlCheckBoxRestrictLinuxExecutables() As TCAdmin.SDK.Web.UI.CheckBox
            Dim __ctrl As New TCAdmin.SDK.Web.UI.CheckBox()
            Me.CheckBoxRestrictLinuxExecutables = __ctrl
            __ctrl.SkinID = "CheckBox"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "CheckBoxRestrictLinuxExecutables"
            __ctrl.Text = "Restrict Linux executables"
            __ctrl.ToolTip = "On Linux, files with execute permissions will always be restricted. They can't be downloaded, modified or deleted."
            Return __ctrl
        End Function

        ''' <summary>
        ''' Builds the value cell that wraps the Linux executables checkbox between whitespace
        ''' literals.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control16() As HtmlTableCell
            Dim __ctrl As New HtmlTableCell("td")
            CType(__ctrl, IAttributeAccessor).SetAttribute("class", "FieldValue")
            Dim __parser As IParserAccessor = __ctrl
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        "))
            __parser.AddParsedSubObject(Me.__BuildControlCheckBoxRestrictLinuxExecutables())
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    "))
            Return __ctrl
        End Function

        ''' <summary>
        ''' Adds the empty name cell and then the checkbox cell to the Linux row.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control14(ByVal __ctrl As HtmlTableCellCollection)
            __ctrl.Add(Me.__BuildControl__control15())
            __ctrl.Add(Me.__BuildControl__control16())
        End Sub

        ''' <summary>
        ''' Only this row of PanelOverrides is a server row, so it is the only one that can be
        ''' hidden on its own. The checkboxes above and below it sit in literal rows.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlTRRestrictLinuxExecutables() As HtmlTableRow
            ' Visible is not set, so unlike the certificate rows this row shows by default
            ' whenever PanelOverrides is visible.
            Dim __ctrl As New HtmlTableRow()
            Me.TRRestrictLinuxExecutables = __ctrl
            __ctrl.ID = "TRRestrictLinuxExecutables"
            Me.__BuildControl__control14(__ctrl.Cells)
            Return __ctrl
        End Function

        ''' <summary>
        ''' Builds the checkbox that disables scripts, the first control in the literal row after
        ''' the Linux row.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlCheckBoxDisableScripting() As TCAdmin.SDK.Web.UI.CheckBox
            Dim __ctrl As New TCAdmin.SDK.Web.UI.CheckBox()
            Me.CheckBoxDisableScripting = __ctrl
            __ctrl.SkinID = "CheckBox"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "CheckBoxDisableScripting"
            __ctrl.Text = "Disable scripts (not recommended)"
            __ctrl.ToolTip = "Disable execution of scripts that execute on install, uninstall and other events for this server."
            Return __ctrl
        End Function

        ''' <summary>
        ''' Builds the checkbox for unsafe recurring tasks, placed after the slice at offset 1304.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlCheckBoxDisableUnsafeTasks() As TCAdmin.SDK.Web.UI.CheckBox
            Dim __ctrl As New TCAdmin.SDK.Web.UI.CheckBox()
            Me.CheckBoxDisableUnsafeTasks = __ctrl
            __ctrl.SkinID = "CheckBox"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "CheckBoxDisableUnsafeTasks"
            __ctrl.Text = "Disable unsafe recurring tasks"
            __ctrl.ToolTip = "Disable creation of recurring tasks that can be unsafe (database backup, ftp upload, etc)."
            Return __ctrl
        End Function

        ''' <summary>
        ''' Builds the checkbox for external downloads, the last control in the overrides step.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlCheckBoxDisableExternalDownloads() As TCAdmin.SDK.Web.UI.CheckBox
            Dim __ctrl As New TCAdmin.SDK.Web.UI.CheckBox()
            Me.CheckBoxDisableExternalDownloads = __ctrl
            __ctrl.SkinID = "CheckBox"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "CheckBoxDisableExternalDownloads"
            __ctrl.Text = "Disable downloads from external websites"
            __ctrl.ToolTip = "Disable automatic download of files from external servers."
            Return __ctrl
        End Function

        ''' <summary>
        ''' Builds the overrides step. The restricted files row comes first, then four checkboxes
        ''' with resource text between them, then the Linux server row. Last comes a literal row
        ''' whose cell holds three more checkboxes, again with resource text between them.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlPanelOverrides() As TCAdmin.SDK.Web.UI.Panel
            Dim __ctrl As New TCAdmin.SDK.Web.UI.Panel()
            Me.PanelOverrides = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "PanelOverrides"
            __ctrl.HorizontalAlign = WebControls.HorizontalAlign.Left
            __ctrl.Visible = False
            Dim __parser As IParserAccessor = __ctrl
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            <table border=""0"" cellpadding=""0"" cellspacing=""0"" class=""Table"">" & vbCrLf & "                                <tr>" & vbCrLf & "                                    <td class=""FieldName"">" & vbCrLf & "                                        "))
            __parser.AddParsedSubObject(Me.__BuildControlLabelRestrictedFiles())
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    </td>" & vbCrLf & "                                    <td class=""FieldValue"">" & vbCrLf & "                                        "))
            __parser.AddParsedSubObject(Me.__BuildControlTextBoxRestrictedFiles())
            ' The text between the restricted-files box and the checkboxes comes from the shared
            ' string resource, not from an inline literal. Each call takes an offset and a length.
            ' The six slices are 326 characters each, at 0, 326, 652, 978, 1304 and 1630, laid
            ' back to back and ending at 1956 (6 × 326). If the markup here changes, the offsets
            ' must move with the resource. The last argument flags the slice as ASCII-only.
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(0, 326, True))
            __parser.AddParsedSubObject(Me.__BuildControlCheckBoxPreventServiceChanges())
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(326, 326, True))
            __parser.AddParsedSubObject(Me.__BuildControlCheckBoxDisableManualServices())
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(652, 326, True))
            __parser.AddParsedSubObject(Me.__BuildControlCheckBoxDisableCustomFtpDirectories())
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(978, 326, True))
            __parser.AddParsedSubObject(Me.__BuildControlCheckBoxRestrictServiceExecutables())
            ' This literal ends with a closing td and tr. The markup before it, inline and
            ' resource-based, must therefore leave exactly one cell and one row open at this
            ' point.
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    </td>" & vbCrLf & "                                </tr>" & vbCrLf & "                                "))
            __parser.AddParsedSubObject(Me.__BuildControlTRRestrictLinuxExecutables())
            ' This literal opens a row with an empty name cell and a value cell. That cell is
            ' closed only after the last checkbox, by the literal that also closes the table.
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                <tr>" & vbCrLf & "                                    <td class=""FieldName"">" & vbCrLf & "                                    </td>" & vbCrLf & "                                    <td class=""FieldValue"">" & vbCrLf & "                                        "))
            __parser.AddParsedSubObject(Me.__BuildControlCheckBoxDisableScripting())
            ' These reads continue the same resource at 1304, straight after the four slices above
            ' (4 × 326 = 1304). The Linux row between them takes nothing from the resource.
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(1304, 326, True))
            __parser.AddParsedSubObject(Me.__BuildControlCheckBoxDisableUnsafeTasks())
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(1630, 326, True))
            __parser.AddParsedSubObject(Me.__BuildControlCheckBoxDisableExternalDownloads())
            ' Closes the value cell opened before CheckBoxDisableScripting, its row and the table
            ' of the overrides step.
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    </td>" & vbCrLf & "                                </tr>" & vbCrLf & "                            </table>" & vbCrLf & "                        "))
            Return __ctrl
        End Function

        ''' <summary>
        ''' All step panels are siblings inside MasterPanel and render in this order. Which step
        ''' appears depends only on their Visible flags.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlMasterPanel() As TCAdmin.SDK.Web.UI.Panel
            Dim __ctrl As New TCAdmin.SDK.Web.UI.Panel()
            Me.MasterPanel = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "MasterPanel"
            Dim __parser As IParserAccessor = __ctrl
            ' The literals between the panels hold only indentation. A hidden panel therefore
            ' leaves nothing but blank text in its place.
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        "))
            __parser.AddParsedSubObject(Me.__BuildControlPanelIntro())
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        "))
            __parser.AddParsedSubObject(Me.__BuildControlPanelMasterLicInfo())
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        "))
            __parser.AddParsedSubObject(Me.__BuildControlPanelDBConnection())
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        "))
            __parser.AddParsedSubObject(Me.__BuildControlPanelServerDetails())
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        "))
            __parser.AddParsedSubObject(Me.__BuildControlPanelFinish())
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        "))
            __parser.AddParsedSubObject(Me.__BuildControlPanelRemoteConfig())
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        "))
            __parser.AddParsedSubObject(Me.__BuildControlPanelOverrides())
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    "))
            Return __ctrl
        End Function

        ''' <summary>
        ''' Builds the Back button. No Visible is set, so it renders on first load, on the intro
        ''' step as well.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlButtonBack() As TCAdmin.SDK.Web.UI.Button
            Dim __ctrl As New TCAdmin.SDK.Web.UI.Button()
            Me.ButtonBack = __ctrl
            __ctrl.SkinID = "NormalButton"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "ButtonBack"
            __ctrl.Text = "Back"
            Return __ctrl
        End Function

        ''' <summary>
        ''' Builds the Next button, which shares the NormalButton skin with Back.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlButtonNext() As TCAdmin.SDK.Web.UI.Button
            Dim __ctrl As New TCAdmin.SDK.Web.UI.Button()
            Me.ButtonNext = __ctrl
            __ctrl.SkinID = "NormalButton"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "ButtonNext"
            __ctrl.Text = "Next"
            __ctrl.DefaultButton = True
            Return __ctrl
        End Function

        ''' <summary>
        ''' Builds the Finish button. It uses the SaveButton skin, not the NormalButton skin used by
        ''' Back and Next.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlButtonFinish() As TCAdmin.SDK.Web.UI.Button
            Dim __ctrl As New TCAdmin.SDK.Web.UI.Button()
            Me.ButtonFinish = __ctrl
            __ctrl.SkinID = "SaveButton"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "ButtonFinish"
            __ctrl.Text = "Finish"
            ' Finish starts hidden, so Back and Next are the only buttons on first load.
            __ctrl.Visible = False
            Return __ctrl
        End Function

        ''' <summary>
        ''' Builds the button bar. It sits outside MasterPanel, so hiding a step panel never hides
        ''' the buttons, and it is the only panel here that is centered and has SkinID "Panel".
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlPanelButtons() As TCAdmin.SDK.Web.UI.Panel
            Dim __ctrl As New TCAdmin.SDK.Web.UI.Panel()
            Me.PanelButtons = __ctrl
            __ctrl.SkinID = "Panel"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "PanelButtons"
            __ctrl.HorizontalAlign = WebControls.HorizontalAlign.Center
            Dim __parser As IParserAccessor = __ctrl
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        "))
            __parser.AddParsedSubObject(Me.__BuildControlButtonBack())
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        "))
            __parser.AddParsedSubObject(Me.__BuildControlButtonNext())
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        "))
            __parser.AddParsedSubObject(Me.__BuildControlButtonFinish())
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    "))
            Return __ctrl
        End Function

        ''' <summary>
        ''' Builds the outer container, a five-row table. From top to bottom it holds the logo and
        ''' version, the header, Message1, MasterPanel and the button bar.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlPanelConfiguration() As TCAdmin.SDK.Web.UI.Panel
            Dim __ctrl As New TCAdmin.SDK.Web.UI.Panel()
            Me.PanelConfiguration = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "PanelConfiguration"
            ' The container is a fixed 640 × 480 box, and the table inside fills it at 100%. The
            ' fixed-height rows take 80 + 70 + 45 + 60 = 255 px, leaving about 225 px of height
            ' for the step content in MasterPanel's row.
            __ctrl.Width = New WebControls.Unit(640.0R, WebControls.UnitType.Pixel)
            __ctrl.Height = New WebControls.Unit(480.0R, WebControls.UnitType.Pixel)
            __ctrl.HorizontalAlign = WebControls.HorizontalAlign.Center
            __ctrl.CssClass = "TCAdmin_ConfigurationUtilityContainer"
            Dim __parser As IParserAccessor = __ctrl
            ' ConfigurationTable is a plain HTML id, not a server control, so code can't reach it
            ' as a field.
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        <table border=""0"" cellpadding=""0"" cellspacing=""0"" style=""width:100%;height:100%;"" id=""ConfigurationTable"" class=""Table"">" & vbCrLf & "            <tr>" & vbCrLf & "                <td align=""left"" style=""height:80px;"">" & vbCrLf & "                    "))
            ' The logo shares the first row with the version label, which sits in the right-hand
            ' cell of the same row.
            __parser.AddParsedSubObject(Me.__BuildControlLogo())
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    <br /><br />" & vbCrLf & "                </td>" & vbCrLf & "                <td class=""Top"" align=""right"">" & vbCrLf & "                    "))
            __parser.AddParsedSubObject(Me.__BuildControlLabelTCAdminVersion())
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                </td>" & vbCrLf & "            </tr>" & vbCrLf & "            <tr>" & vbCrLf & "                <td align=""left"" style=""height:70px;"" colspan=""2"">" & vbCrLf & "                    "))
            __parser.AddParsedSubObject(Me.__BuildControlLabelHeader())
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    <br /><br />" & vbCrLf & "                </td>" & vbCrLf & "            </tr>" & vbCrLf & "            <tr>" & vbCrLf & "                <td style=""height:45px;"" colspan=""2"">" & vbCrLf & "                    "))
            __parser.AddParsedSubObject(Me.__BuildControlMessage1())
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                </td>" & vbCrLf & "            </tr>" & vbCrLf & "            <tr>" & vbCrLf & "                <td class=""Top"" style=""padding-left:30px;"" colspan=""2"">" & vbCrLf & "                    "))
            ' The cell around MasterPanel has 30 px of left padding, so every step's table starts
            ' 30 px in from the logo and header above it.
            __parser.AddParsedSubObject(Me.__BuildControlMasterPanel())
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                </td>" & vbCrLf & "            </tr>" & vbCrLf & "            <tr>" & vbCrLf & "                <td style=""height:60px;"" valign=""middle"" colspan=""2"">" & vbCrLf & "                    "))
            ' The button bar is placed in the last row, a 60 px row with middle vertical
            ' alignment, so it stays at the bottom of the container.
            __parser.AddParsedSubObject(Me.__BuildControlPanelButtons())
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                </td>" & vbCrLf & "            </tr>" & vbCrLf & "        </table>" & vbCrLf & "    "))
            Return __ctrl
        End Function

        ''' <summary>
        ''' Takes the control to fill as a parameter, and FrameworkInitialize passes Me, so the
        ''' builder adds to this same instance. The content is a center element wrapped around
        ''' PanelConfiguration.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Sub __BuildControlTree(ByVal __ctrl As interface_configuration_usercontrols_configuration_ascx)
            Dim __parser As IParserAccessor = __ctrl
            ' Opens the center element around the whole control. The matching closing tag is the
            ' last object added, so all content lies inside it.
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "<center>" & vbCrLf & "    "))
            __parser.AddParsedSubObject(Me.__BuildControlPanelConfiguration())
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "</center>"))
        End Sub

        ''' <summary>
        ''' ASP.NET calls FrameworkInitialize when it sets up the control. Here it fixes the string
        ''' resource and builds the whole tree, so the tree and every field exist before the Init
        ''' and Load handlers run.
        ''' </summary>
        <DebuggerNonUserCode()>
        Protected Overrides Sub FrameworkInitialize()
            ' Base initialization runs first, then the resource pointer is set, and only then is
            ' the tree built.
            MyBase.FrameworkInitialize()
            ' The resource pointer has to be set before __BuildControlTree runs. The
            ' CreateResourceBasedLiteralControl calls in PanelOverrides read their text from this
            ' resource, so this call must stay ahead of building the tree.
            Me.SetStringResourcePointer(__stringResource, 0)
            ' Passing Me makes this control the root of the tree. By the time this call returns,
            ' every field assigned by the build methods refers to a control in the tree.
            Me.__BuildControlTree(Me)
        End Sub
    End Class
End Namespace
