Imports Web.GameHosting
Imports Web.Base
Imports TCAdmin.SDK
Imports TCAdmin.SDK.Web
Imports TCAdmin.SDK.Web.UI

Namespace ASP
''' <summary>
''' Server details form for one hosting machine. Each builder creates one control, stores it in the
''' inherited field of the same name and returns it. The fields are set as soon as
''' FrameworkInitialize has built the tree.
''' </summary>
<Global.System.Runtime.CompilerServices.CompilerGlobalScopeAttribute()>
Public Class interface_gamehosting_usercontrols_serverdetails_ascx
    Inherits Web.GameHosting.ServerDetails

    ''' <summary>
    ''' Shared by every instance, so only the first instance created in the application domain loads
    ''' the string resource.
    ''' </summary>
    Private Shared __initialized As Boolean

    ''' <summary>
    ''' Holds the string resource whose slices become literal markup. Each instance receives it in
    ''' FrameworkInitialize.
    ''' </summary>
    Private Shared __stringResource As Object

    ''' <summary>
    ''' DebuggerNonUserCode makes the debugger step over these members when only user code is
    ''' debugged. A breakpoint inside is needed to stop here.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Public Sub New()
        ' MyBase.New runs the ServerDetails constructor before AppRelativeVirtualPath is assigned,
        ' so anything that constructor does cannot yet see this control's virtual path.
        MyBase.New()
        ' Relative URLs inside this control resolve against this path, so it has to match where
        ' the .ascx file lives.
        Me.AppRelativeVirtualPath = "~/Interface/GameHosting/UserControls/ServerDetails.ascx"
        ' Only the first construction reads the resource. Later instances reuse the shared copy.
        If (Global.ASP.interface_gamehosting_usercontrols_serverdetails_ascx.__initialized = False) Then
            ' ReadStringResource returns the literal markup resource for this control's type. The
            ' result is stored as it is, and FrameworkInitialize is the only place that hands it
            ' on, through SetStringResourcePointer. Every later instance slices the object that
            ' the first construction stored.
            Global.ASP.interface_gamehosting_usercontrols_serverdetails_ascx.__stringResource = Me.ReadStringResource()
            ' The flag is set only after the field has been assigned. Within one thread, a later
            ' construction therefore never finds the flag True while the resource field is still
            ' empty.
            Global.ASP.interface_gamehosting_usercontrols_serverdetails_ascx.__initialized = True
        End If
    End Sub

    ''' <summary>
    ''' Typed view of the request profile. CType throws InvalidCastException if the configured
    ''' profile is of another type.
    ''' </summary>
    Protected Overloads ReadOnly Property Profile() As System.Web.Profile.DefaultProfile
        Get
            ' Context is the control's current HttpContext, so this property can only be read
            ' while a request is being served. Each read repeats the cast, and no typed copy is
            ' kept between reads.
            Return CType(Context.Profile, System.Web.Profile.DefaultProfile)
        End Get
    End Property

    ''' <summary>
    ''' Returning False turns off wiring of Page_Load-style methods by name, so every lifecycle
    ''' handler must be attached explicitly.
    ''' </summary>
    Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
        Get
            Return False
        End Get
    End Property

    ''' <summary>
    ''' Typed access to the application object. The cast fails if the application class is not
    ''' global_asax.
    ''' </summary>
    Protected Overloads ReadOnly Property ApplicationInstance() As global_asax
        Get
            Return CType(Context.ApplicationInstance, global_asax)
        End Get
    End Property

    ''' <summary>
    ''' Builds the master switch checkbox. The panel builder calls it once per instance and adds the
    ''' result to the panel. The field is assigned straight after construction, so code that reads
    ''' CheckBoxGameHostingEnabled gets this same object. It has no parent and takes no part in the
    ''' page lifecycle until the panel adds it.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlCheckBoxGameHostingEnabled() As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.CheckBox
        __ctrl = New Global.TCAdmin.SDK.Web.UI.CheckBox()
        Me.CheckBoxGameHostingEnabled = __ctrl
        ' SkinID has to be set before ApplyStyleSheetSkin, which picks the skin by it. Every
        ' property assigned after that call overrides the skin's value, so moving an assignment
        ' above the call lets the skin win. The other skinned builders follow the same order.
        __ctrl.SkinID = "CheckBox"
        ' ApplyStyleSheetSkin copies skin values from the page's style sheet theme. If the page
        ' has no style sheet theme, nothing is applied and the control keeps only the values set
        ' in this builder.
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "CheckBoxGameHostingEnabled"
        ' Text is set after the skin call, so a Text value in the CheckBox skin never shows on
        ' this control.
        __ctrl.Text = "Enable the game hosting module"
        ' This default applies only to the first render. On postback the posted state replaces it.
        __ctrl.Checked = True
        ' With AutoPostBack the box submits the form as soon as it is clicked. A CheckBox does not
        ' cause validation by default, and this builder sets no validation options, so this
        ' postback skips the folder template check in the Server group. No other checkbox in this
        ' form sets AutoPostBack, so the others reach the server only when something else submits
        ' the form.
        __ctrl.AutoPostBack = True
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the monitor checkbox. It has no AutoPostBack and no client script, so a change made
    ''' in the browser reaches the server only when another control submits the form.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlCheckBoxGameMonitorEnabled() As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.CheckBox
        __ctrl = New Global.TCAdmin.SDK.Web.UI.CheckBox()
        Me.CheckBoxGameMonitorEnabled = __ctrl
        __ctrl.SkinID = "CheckBox"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "CheckBoxGameMonitorEnabled"
        __ctrl.Text = "Enable the game monitor service"
        ' Checked by default. For example, a first request renders the box ticked. If the operator
        ' clears it and submits, the posted data sets Checked to False before any server handler
        ' reads it.
        __ctrl.Checked = True
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the third checkbox of the opening block. It uses the same skin order as the two above
    ''' and carries no client script, so ticking it changes nothing on the page until the form is
    ''' submitted.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlCheckBoxDisableNewServices() As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.CheckBox
        __ctrl = New Global.TCAdmin.SDK.Web.UI.CheckBox()
        Me.CheckBoxDisableNewServices = __ctrl
        __ctrl.SkinID = "CheckBox"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "CheckBoxDisableNewServices"
        __ctrl.Text = "Disable new services"
        ' Unchecked by default, so new services are allowed until an operator ticks it.
        __ctrl.Checked = False
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the caption for the game files path row. The panel places it in the row's FieldName
    ''' cell and the text box from the next builder in the FieldValue cell. The two builders must
    ''' keep their order in the panel's sequence of calls, or the caption and box trade columns.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlLabelGameFilesPath() As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Label
        __ctrl = New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelGameFilesPath = __ctrl
        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        ' This user control is the naming container for every control built here, so each ID must
        ' be unique among them. A repeated ID makes ASP.NET throw when it looks up this
        ' container's children by ID.
        __ctrl.ID = "LabelGameFilesPath"
        ' View state is off because the text is fixed here. Text changed in code would be lost on
        ' the next postback, and the same holds for the other labels built this way.
        __ctrl.EnableViewState = False
        __ctrl.Text = "Game Files Path:"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the game files path box. VB string literals treat a backslash as an ordinary
    ''' character, so the default path holds single backslashes exactly as written. Text, MaxLength
    ''' and ToolTip are set after the skin call, so the skin can supply only the values this builder
    ''' leaves unset.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlTextBoxGameFilesPath() As Global.TCAdmin.SDK.Web.UI.TextBox
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.TextBox
        __ctrl = New Global.TCAdmin.SDK.Web.UI.TextBox()
        Me.TextBoxGameFilesPath = __ctrl
        __ctrl.SkinID = "TextBox"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "TextBoxGameFilesPath"
        ' MaxLength only becomes the browser's maxlength attribute. A posted value longer than 255
        ' characters still reaches the server intact.
        __ctrl.MaxLength = 255
        ' Windows default path. On postback the posted text replaces it.
        __ctrl.Text = "C:\TCAFiles\Games"
        ' The tooltip is display text only. Nothing in this class reads it back or checks the path
        ' it describes.
        __ctrl.ToolTip = "The path where the game server installation files are located or where they will be saved when downloaded from a server."
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the caption for the user files path row, the second label and text box pair in the
    ''' opening block.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlLabelUserFilesPath() As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Label
        __ctrl = New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelUserFilesPath = __ctrl
        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelUserFilesPath"
        __ctrl.EnableViewState = False
        __ctrl.Text = "User Files Path:"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the user files path box. It matches the game files path box: the same skin, the same
    ''' 255 character browser limit, and a Windows default that the posted text replaces on
    ''' postback.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlTextBoxUserFilesPath() As Global.TCAdmin.SDK.Web.UI.TextBox
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.TextBox
        __ctrl = New Global.TCAdmin.SDK.Web.UI.TextBox()
        Me.TextBoxUserFilesPath = __ctrl
        __ctrl.SkinID = "TextBox"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "TextBoxUserFilesPath"
        __ctrl.MaxLength = 255
        __ctrl.Text = "C:\TCAFiles\Users"
        ' The Text default above is a Windows path whatever the host platform. The tooltip's Linux
        ' note describes behaviour outside this form, and nothing here adjusts the default.
        __ctrl.ToolTip = "The path where the game servers will be created. On Linux this path is only used if the game is configured to run as root (not recommended). Files will be copied to the home folder of the user that runs the service. By default this folder is /home/tcagame."
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the caption for the folder template row. That row's value cell also holds the
    ''' required field validator, in a div under the text box.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlLabelFolderTemplate() As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Label
        __ctrl = New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelFolderTemplate = __ctrl
        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelFolderTemplate"
        __ctrl.EnableViewState = False
        __ctrl.Text = "Folder Template:"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the folder template box. It is the only text box in this form with a validator
    ''' attached, and the validator finds it through the ID string assigned here.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlTextBoxFolderTemplate() As Global.TCAdmin.SDK.Web.UI.TextBox
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.TextBox
        __ctrl = New Global.TCAdmin.SDK.Web.UI.TextBox()
        Me.TextBoxFolderTemplate = __ctrl
        __ctrl.SkinID = "TextBox"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "TextBoxFolderTemplate"
        __ctrl.MaxLength = 255
        ' The tooltip carries a {0} placeholder and shows it literally unless the text is
        ' formatted with a sample path before render. There is no default text, so an untouched
        ' field fails the required check below.
        __ctrl.ToolTip = "The template used to determine the folder where the game server will be created. With the default values the game server's path will look like this: {0}"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the check that the folder template is filled in. No SkinID is set, so
    ''' ApplyStyleSheetSkin applies the theme's default RequiredFieldValidator skin, if the theme
    ''' defines one. The check trims the value before comparing it with the empty initial value. A
    ''' template made only of spaces therefore fails exactly like an empty one.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlRequiredFieldValidatorTemplate() As Global.TCAdmin.SDK.Web.UI.RequiredFieldValidator
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.RequiredFieldValidator
        __ctrl = New Global.TCAdmin.SDK.Web.UI.RequiredFieldValidator()
        Me.RequiredFieldValidatorTemplate = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "RequiredFieldValidatorTemplate"
        ' Dynamic display takes no space on the page until the message is shown.
        __ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.Dynamic
        ' The control is looked up by ID in the same naming container. Renaming
        ' TextBoxFolderTemplate without updating this string makes the validator throw when it
        ' searches for it.
        __ctrl.ControlToValidate = "TextBoxFolderTemplate"
        ' Only submit controls in the "Server" validation group trigger this check. A button in
        ' another group, or with no group, skips it.
        __ctrl.ValidationGroup = "Server"
        ' Text is not set, so this ErrorMessage is what the validator itself displays. It is also
        ' the message a validation summary for the Server group would list.
        __ctrl.ErrorMessage = "The folder template is required."
        ' When the check fails, focus moves to the folder template box, so the operator lands on
        ' the field that needs a value.
        __ctrl.SetFocusOnError = True
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the sharing checkbox. It has no AutoPostBack, so its effect on the page is entirely
    ''' client side through shareSwitch. The server learns its state only when the form is
    ''' submitted.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlCheckBoxEnableSharing() As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.CheckBox
        __ctrl = New Global.TCAdmin.SDK.Web.UI.CheckBox()
        Me.CheckBoxEnableSharing = __ctrl
        __ctrl.SkinID = "CheckBox"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "CheckBoxEnableSharing"
        __ctrl.Text = "Share files with other servers"
        ' Calls shareSwitch from the script block below, which switches the share rows in the
        ' browser without a postback.
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("onclick", "shareSwitch();")
        __ctrl.ToolTip = "Specify if the installation files located in this server can be shared with other servers."
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the caption for the share method row. Unlike the captions in the opening block, it
    ''' sits inside a server-side row, so the cell builder below wraps it in its own cell.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlLabelShareMethod() As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Label
        __ctrl = New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelShareMethod = __ctrl
        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelShareMethod"
        __ctrl.EnableViewState = False
        __ctrl.Text = "Share Method:"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the FieldName cell of the share method row. The constructor argument selects the td
    ''' tag rather than th. The class attribute gives it the same style as the plain markup cells in
    ''' the panel.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control3() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldName")
        Dim __ctrl1 As Global.TCAdmin.SDK.Web.UI.Label
        ' AddParsedSubObject is reached through the IParserAccessor interface. For a cell it
        ' appends to Controls, so the whitespace, the label and the closing whitespace become
        ' children in that order.
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "            "))
        __ctrl1 = Me.__BuildControlLabelShareMethod()
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        "))
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the share method list. No items are added here, so it renders empty until server code
    ''' assigns a data source and calls DataBind. Each bound object must expose FullName and Name
    ''' properties, or binding throws when it reads them. Once bound, the items are kept in view
    ''' state, so a postback does not need to bind them again.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlDropDownListShareMethod() As Global.TCAdmin.SDK.Web.UI.DropDownList
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.DropDownList
        __ctrl = New Global.TCAdmin.SDK.Web.UI.DropDownList()
        Me.DropDownListShareMethod = __ctrl
        __ctrl.SkinID = "DropDownList"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "DropDownListShareMethod"
        ' Items are bound from objects with FullName and Name properties. The stored value is
        ' FullName and the shown text is Name.
        __ctrl.DataValueField = "FullName"
        __ctrl.DataTextField = "Name"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the FieldValue cell holding the share method list. It matches the caption cell above,
    ''' with the same whitespace on either side.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control4() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldValue")
        Dim __ctrl1 As Global.TCAdmin.SDK.Web.UI.DropDownList
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "            "))
        __ctrl1 = Me.__BuildControlDropDownListShareMethod()
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        "))
        Return __ctrl
    End Function

    ''' <summary>
    ''' Fills the share method row with its two cells. The first cell added becomes the left column,
    ''' so swapping the two Add calls would put the list before its caption.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control2(ByVal __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCellCollection)
        Dim __ctrl1 As Global.System.Web.UI.HtmlControls.HtmlTableCell = Me.__BuildControl__control3()
        __ctrl.Add(__ctrl1)
        Dim __ctrl2 As Global.System.Web.UI.HtmlControls.HtmlTableCell = Me.__BuildControl__control4()
        __ctrl.Add(__ctrl2)
    End Sub

    ''' <summary>
    ''' Builds the share method row as a server-side table row. Because its ID is set, it renders
    ''' with an id attribute equal to its ClientID, and that is how shareSwitch finds it in the
    ''' browser.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlTRShareMethod() As Global.System.Web.UI.HtmlControls.HtmlTableRow
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableRow
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableRow()
        Me.TRShareMethod = __ctrl
        __ctrl.ID = "TRShareMethod"
        ' Starts hidden by inline style and stays hidden until shareSwitch runs or server code
        ' changes the style, whatever the checkbox's posted state.
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: none;")
        ' The style attribute is set before the cells are added. The order does not matter,
        ' because both take effect only when the row renders.
        Me.__BuildControl__control2(__ctrl.Cells)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the caption for the row that chooses which server files are fetched from.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlLabelFileSource() As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Label
        __ctrl = New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelFileSource = __ctrl
        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelFileSource"
        __ctrl.EnableViewState = False
        __ctrl.Text = "Get Files From:"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the FieldName cell for the file source row, with the caption between two whitespace
    ''' literals.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control6() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldName")
        Dim __ctrl1 As Global.TCAdmin.SDK.Web.UI.Label
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "            "))
        __ctrl1 = Me.__BuildControlLabelFileSource()
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        "))
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the server picker for the file source. It is a user control created with New, so
    ''' InitializeAsUserControl is what builds its own child tree against this page. That call has
    ''' to come before the picker is used, which is why it follows construction directly and comes
    ''' before the ID and attributes are set.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlServersFileSource() As Global.ASP.interface_base_usercontrols_objectselection_servers_ascx
        Dim __ctrl As Global.ASP.interface_base_usercontrols_objectselection_servers_ascx
        __ctrl = New Global.ASP.interface_base_usercontrols_objectselection_servers_ascx()
        Me.ServersFileSource = __ctrl
        __ctrl.InitializeAsUserControl(Me.Page)
        __ctrl.ID = "ServersFileSource"
        ' These two settings arrive as string attributes, not typed properties, so a misspelt name
        ' or value is not caught at build time.
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("AddEmptyItem", "true")
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("UseDefaultDataSource", "false")
        ' With AutoDataBind off, the list stays empty until its items are bound from code.
        __ctrl.AutoDataBind = False
        ' Picking a source server causes no postback, so the server sees the choice only when the
        ' form is submitted.
        __ctrl.AutoPostBack = False
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the FieldValue cell that hosts the file source picker.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control7() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldValue")
        Dim __ctrl1 As Global.ASP.interface_base_usercontrols_objectselection_servers_ascx
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "            "))
        __ctrl1 = Me.__BuildControlServersFileSource()
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        "))
        Return __ctrl
    End Function

    ''' <summary>
    ''' Adds the caption cell and then the picker cell to the file source row.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control5(ByVal __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCellCollection)
        Dim __ctrl1 As Global.System.Web.UI.HtmlControls.HtmlTableCell = Me.__BuildControl__control6()
        __ctrl.Add(__ctrl1)
        Dim __ctrl2 As Global.System.Web.UI.HtmlControls.HtmlTableCell = Me.__BuildControl__control7()
        __ctrl.Add(__ctrl2)
    End Sub

    ''' <summary>
    ''' Builds the file source row. In the browser its id is its ClientID, which the script block
    ''' writes into shareSwitch.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlTRShareSource() As Global.System.Web.UI.HtmlControls.HtmlTableRow
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableRow
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableRow()
        Me.TRShareSource = __ctrl
        __ctrl.ID = "TRShareSource"
        ' Shown only while sharing is unchecked, since shareSwitch hides it when sharing is
        ' ticked.
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: none;")
        Me.__BuildControl__control5(__ctrl.Cells)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds an empty FieldName cell. It holds only whitespace, so the keep-copy checkbox sits in
    ''' the value column under the picker rather than under the captions.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control9() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldName")
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        "))
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the keep-copy checkbox. Checked is not set, so the box starts cleared, as a checkbox
    ''' does by default, unless server code sets it.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlCheckBoxKeepLocalCopyOfFiles() As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.CheckBox
        __ctrl = New Global.TCAdmin.SDK.Web.UI.CheckBox()
        Me.CheckBoxKeepLocalCopyOfFiles = __ctrl
        __ctrl.SkinID = "CheckBox"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "CheckBoxKeepLocalCopyOfFiles"
        __ctrl.Text = "Keep a local copy of downloaded files"
        __ctrl.ToolTip = "If enabled, the downloaded file will be stored locally. It will only be downloaded again if the file is modified on the server. This feature will work only if the game files are compressed."
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the FieldValue cell holding the keep-copy checkbox.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control10() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldValue")
        Dim __ctrl1 As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "            "))
        __ctrl1 = Me.__BuildControlCheckBoxKeepLocalCopyOfFiles()
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        "))
        Return __ctrl
    End Function

    ''' <summary>
    ''' Adds the empty caption cell and the checkbox cell to the keep-copy row, in column order.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control8(ByVal __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCellCollection)
        Dim __ctrl1 As Global.System.Web.UI.HtmlControls.HtmlTableCell = Me.__BuildControl__control9()
        __ctrl.Add(__ctrl1)
        Dim __ctrl2 As Global.System.Web.UI.HtmlControls.HtmlTableCell = Me.__BuildControl__control10()
        __ctrl.Add(__ctrl2)
    End Sub

    ''' <summary>
    ''' Builds the keep-copy row. shareSwitch shows and hides it together with the file source row.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlTRKeepCopy() As Global.System.Web.UI.HtmlControls.HtmlTableRow
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableRow
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableRow()
        Me.TRKeepCopy = __ctrl
        __ctrl.ID = "TRKeepCopy"
        ' Like the source row, this row shows only while sharing is unchecked.
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: none;")
        Me.__BuildControl__control8(__ctrl.Cells)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the fast download checkbox. The onclick attribute is set before Text, but both matter
    ''' only at render time, so the order of these non-skin properties makes no difference.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlCheckBoxEnableFastDownload() As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.CheckBox
        __ctrl = New Global.TCAdmin.SDK.Web.UI.CheckBox()
        Me.CheckBoxEnableFastDownload = __ctrl
        __ctrl.SkinID = "CheckBox"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "CheckBoxEnableFastDownload"
        __ctrl.ToolTip = "Enable fast downloads on this server."
        ' fastDownloadSwitch also reads the fast download server picker, so that picker must be
        ' rendered whenever this checkbox is.
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("onclick", "fastDownloadSwitch();")
        __ctrl.Text = "Enable fast downloads"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the caption for the fast download server row.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlLabelFastDownloadSource() As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Label
        __ctrl = New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelFastDownloadSource = __ctrl
        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelFastDownloadSource"
        __ctrl.EnableViewState = False
        __ctrl.Text = "Fast Downloads Server:"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the FieldName cell for the fast download server row.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control12() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldName")
        Dim __ctrl1 As Global.TCAdmin.SDK.Web.UI.Label
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "            "))
        __ctrl1 = Me.__BuildControlLabelFastDownloadSource()
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        "))
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the fast download server picker. fastDownloadSwitch reaches it through its inner
    ''' DropDownList property, so that inner list must render as a client component that the script
    ''' can find by ClientID.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlServersFastDownload() As Global.ASP.interface_base_usercontrols_objectselection_servers_ascx
        Dim __ctrl As Global.ASP.interface_base_usercontrols_objectselection_servers_ascx
        __ctrl = New Global.ASP.interface_base_usercontrols_objectselection_servers_ascx()
        Me.ServersFastDownload = __ctrl
        __ctrl.InitializeAsUserControl(Me.Page)
        __ctrl.ID = "ServersFastDownload"
        ' The empty item has the value "", which fastDownloadSwitch and fastDownloadServerSelected
        ' treat as local fast downloads. Removing it leaves no way to reach the save path,
        ' template and URL rows in the browser.
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("AddEmptyItem", "true")
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("UseDefaultDataSource", "false")
        __ctrl.AutoDataBind = False
        ' Changing the picker makes no round trip. The three local rows change only when a client
        ' function runs in response to the selection.
        __ctrl.AutoPostBack = False
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the FieldValue cell holding the fast download picker.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control13() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldValue")
        Dim __ctrl1 As Global.ASP.interface_base_usercontrols_objectselection_servers_ascx
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "            "))
        __ctrl1 = Me.__BuildControlServersFastDownload()
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        "))
        Return __ctrl
    End Function

    ''' <summary>
    ''' Adds the caption cell and the picker cell to the fast download server row.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control11(ByVal __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCellCollection)
        Dim __ctrl1 As Global.System.Web.UI.HtmlControls.HtmlTableCell = Me.__BuildControl__control12()
        __ctrl.Add(__ctrl1)
        Dim __ctrl2 As Global.System.Web.UI.HtmlControls.HtmlTableCell = Me.__BuildControl__control13()
        __ctrl.Add(__ctrl2)
    End Sub

    ''' <summary>
    ''' Builds the fast download server row, the first of the four rows that fastDownloadSwitch
    ''' shows or hides.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlTRFastDownloadSource() As Global.System.Web.UI.HtmlControls.HtmlTableRow
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableRow
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableRow()
        Me.TRFastDownloadSource = __ctrl
        ' Unlike the share rows, there is no inline display:none. The fast download rows render
        ' visible and hide only when the script runs.
        __ctrl.ID = "TRFastDownloadSource"
        Me.__BuildControl__control11(__ctrl.Cells)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the caption for the fast download save path row.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlLabelFastDownloadSavePath() As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Label
        __ctrl = New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelFastDownloadSavePath = __ctrl
        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelFastDownloadSavePath"
        __ctrl.EnableViewState = False
        __ctrl.Text = "Fast Downloads Save Path:"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the FieldName cell for the save path row.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control15() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldName")
        Dim __ctrl1 As Global.TCAdmin.SDK.Web.UI.Label
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "            "))
        __ctrl1 = Me.__BuildControlLabelFastDownloadSavePath()
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        "))
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the fast download save path box. As with the other path boxes, the posted text
    ''' replaces its Windows default on postback.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlTextBoxFastDownloadSavePath() As Global.TCAdmin.SDK.Web.UI.TextBox
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.TextBox
        __ctrl = New Global.TCAdmin.SDK.Web.UI.TextBox()
        Me.TextBoxFastDownloadSavePath = __ctrl
        __ctrl.SkinID = "TextBox"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        ' No MaxLength here, unlike the path and template fields, so the browser imposes no length
        ' limit. The same is true of the URL field.
        __ctrl.ID = "TextBoxFastDownloadSavePath"
        __ctrl.Text = "C:\TCAFiles\FastDownloads"
        __ctrl.ToolTip = "The path where the fast download files will be saved. The files should be accessible from a website."
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the FieldValue cell holding the save path box.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control16() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldValue")
        Dim __ctrl1 As Global.TCAdmin.SDK.Web.UI.TextBox
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "            "))
        __ctrl1 = Me.__BuildControlTextBoxFastDownloadSavePath()
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        "))
        Return __ctrl
    End Function

    ''' <summary>
    ''' Adds the caption cell and the value cell to the save path row, in column order.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control14(ByVal __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCellCollection)
        Dim __ctrl1 As Global.System.Web.UI.HtmlControls.HtmlTableCell = Me.__BuildControl__control15()
        __ctrl.Add(__ctrl1)
        Dim __ctrl2 As Global.System.Web.UI.HtmlControls.HtmlTableCell = Me.__BuildControl__control16()
        __ctrl.Add(__ctrl2)
    End Sub

    ''' <summary>
    ''' Builds the save path row. It is one of the three rows the script ties to local fast
    ''' downloads, that is, to the picker's empty item being selected.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlTRFastDownloadSavePath() As Global.System.Web.UI.HtmlControls.HtmlTableRow
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableRow
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableRow()
        Me.TRFastDownloadSavePath = __ctrl
        __ctrl.ID = "TRFastDownloadSavePath"
        Me.__BuildControl__control14(__ctrl.Cells)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the caption for the fast download folder template row.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlLabelFastDownloadFolderTemplate() As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Label
        __ctrl = New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelFastDownloadFolderTemplate = __ctrl
        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelFastDownloadFolderTemplate"
        __ctrl.EnableViewState = False
        __ctrl.Text = "Fast Downloads Folder Template:"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the FieldName cell for the fast download folder template row.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control18() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldName")
        Dim __ctrl1 As Global.TCAdmin.SDK.Web.UI.Label
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "            "))
        __ctrl1 = Me.__BuildControlLabelFastDownloadFolderTemplate()
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        "))
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the fast download folder template box. Unlike the main folder template it has no
    ''' validator, so an empty value is submitted without complaint. The 255 character limit again
    ''' applies only in the browser.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlTextBoxFastDownloadFolderTemplate() As Global.TCAdmin.SDK.Web.UI.TextBox
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.TextBox
        __ctrl = New Global.TCAdmin.SDK.Web.UI.TextBox()
        Me.TextBoxFastDownloadFolderTemplate = __ctrl
        __ctrl.SkinID = "TextBox"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "TextBoxFastDownloadFolderTemplate"
        __ctrl.MaxLength = 255
        __ctrl.ToolTip = "The template used to determine the folder where the fast download files will be saved."
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the FieldValue cell holding the fast download template box.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control19() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldValue")
        Dim __ctrl1 As Global.TCAdmin.SDK.Web.UI.TextBox
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "            "))
        __ctrl1 = Me.__BuildControlTextBoxFastDownloadFolderTemplate()
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        "))
        Return __ctrl
    End Function

    ''' <summary>
    ''' Adds both cells of the fast download folder template row.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control17(ByVal __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCellCollection)
        Dim __ctrl1 As Global.System.Web.UI.HtmlControls.HtmlTableCell = Me.__BuildControl__control18()
        __ctrl.Add(__ctrl1)
        Dim __ctrl2 As Global.System.Web.UI.HtmlControls.HtmlTableCell = Me.__BuildControl__control19()
        __ctrl.Add(__ctrl2)
    End Sub

    ''' <summary>
    ''' Builds the fast download folder template row. The script switches it as one group with the
    ''' save path and URL rows.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlTRFastDownloadFolderTemplate() As Global.System.Web.UI.HtmlControls.HtmlTableRow
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableRow
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableRow()
        Me.TRFastDownloadFolderTemplate = __ctrl
        __ctrl.ID = "TRFastDownloadFolderTemplate"
        Me.__BuildControl__control17(__ctrl.Cells)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the caption for the fast download URL row.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlLabelFastDownloadUrl() As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Label
        __ctrl = New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelFastDownloadUrl = __ctrl
        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelFastDownloadUrl"
        __ctrl.EnableViewState = False
        __ctrl.Text = "Fast Downloads URL:"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the FieldName cell for the URL row.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control21() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldName")
        Dim __ctrl1 As Global.TCAdmin.SDK.Web.UI.Label
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "            "))
        __ctrl1 = Me.__BuildControlLabelFastDownloadUrl()
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        "))
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the fast download URL box. It has no default Text, so a first request shows it empty.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlTextBoxFastDownloadUrl() As Global.TCAdmin.SDK.Web.UI.TextBox
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.TextBox
        __ctrl = New Global.TCAdmin.SDK.Web.UI.TextBox()
        Me.TextBoxFastDownloadUrl = __ctrl
        __ctrl.SkinID = "TextBox"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "TextBoxFastDownloadUrl"
        ' The tooltip contains HTML tags. How they appear depends on how the SDK text box renders
        ' its tooltip, since nothing here encodes or removes them.
        __ctrl.ToolTip = "The base URL pointing to the fast download save path. <span style='font-weight:bold;color:red'><p>For security reasons it is recommended that the website does not have any server side scripting enabled (ASP, ASP.NET, PHP, etc)</p></span>"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the FieldValue cell holding the URL box.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control22() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldValue")
        Dim __ctrl1 As Global.TCAdmin.SDK.Web.UI.TextBox
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "            "))
        __ctrl1 = Me.__BuildControlTextBoxFastDownloadUrl()
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        "))
        Return __ctrl
    End Function

    ''' <summary>
    ''' Adds both cells to the URL row.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control20(ByVal __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCellCollection)
        Dim __ctrl1 As Global.System.Web.UI.HtmlControls.HtmlTableCell = Me.__BuildControl__control21()
        __ctrl.Add(__ctrl1)
        Dim __ctrl2 As Global.System.Web.UI.HtmlControls.HtmlTableCell = Me.__BuildControl__control22()
        __ctrl.Add(__ctrl2)
    End Sub

    ''' <summary>
    ''' Builds the URL row, the last of the four fast download rows. The panel adds these rows in
    ''' the same order the script sets them.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlTRFastDownloadUrl() As Global.System.Web.UI.HtmlControls.HtmlTableRow
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableRow
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableRow()
        Me.TRFastDownloadUrl = __ctrl
        __ctrl.ID = "TRFastDownloadUrl"
        Me.__BuildControl__control20(__ctrl.Cells)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the virtual server load balancing checkbox. No SkinID is set, so ApplyStyleSheetSkin
    ''' uses the theme's default CheckBox skin rather than the skin named CheckBox that most
    ''' checkboxes here request.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlCheckBoxIncludeVirtualInLoadBalancing() As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.CheckBox
        __ctrl = New Global.TCAdmin.SDK.Web.UI.CheckBox()
        Me.CheckBoxIncludeVirtualInLoadBalancing = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "CheckBoxIncludeVirtualInLoadBalancing"
        __ctrl.Text = "Include virtual server services in load balancing"
        __ctrl.ToolTip = "Include the main server and virtual servers' services and slots when determining where a new service will be created."
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the service limit caption. Here Text comes before EnableViewState, but both are set
    ''' before view state tracking starts, so the order has no effect.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlLabelServiceLimit() As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Label
        __ctrl = New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelServiceLimit = __ctrl
        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelServiceLimit"
        __ctrl.Text = "Service Limit:"
        __ctrl.EnableViewState = False
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the service limit box. No value is given here, so the starting number and any numeric
    ''' rules come from the control itself and from the skin named NumericTextBoxUInt.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlNumericTextBoxServiceLimit() As Global.TCAdmin.SDK.Web.UI.NumericTextBox
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.NumericTextBox
        __ctrl = New Global.TCAdmin.SDK.Web.UI.NumericTextBox()
        Me.NumericTextBoxServiceLimit = __ctrl
        __ctrl.SkinID = "NumericTextBoxUInt"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "NumericTextBoxServiceLimit"
        ' As the tooltip states, 0 turns the limit off. For example, 20 would stop the billing API
        ' and resellers once this server holds twenty services.
        __ctrl.ToolTip = "Limit the number of services that can be created. Set to 0 to disable. When this limit is reached the billing API and resellers will not be able to create more services on this server."
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the slot limit caption.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlLabelSlotLimit() As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Label
        __ctrl = New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelSlotLimit = __ctrl
        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelSlotLimit"
        __ctrl.Text = "Slots Limit:"
        __ctrl.EnableViewState = False
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the slot limit box, set up the same way as the service limit box above.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlNumericTextBoxSlotLimit() As Global.TCAdmin.SDK.Web.UI.NumericTextBox
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.NumericTextBox
        __ctrl = New Global.TCAdmin.SDK.Web.UI.NumericTextBox()
        Me.NumericTextBoxSlotLimit = __ctrl
        __ctrl.SkinID = "NumericTextBoxUInt"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "NumericTextBoxSlotLimit"
        ' Entering 0 here turns the slot limit off, as the tooltip states. The service limit is a
        ' separate field and keeps its own value.
        __ctrl.ToolTip = "Limit the number of slots that can be created. Set to 0 to disable. When this limit is reached the billing API and resellers will not be able to create more services on this server."
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the checkbox that turns on a separate voice service limit. It requests no SkinID, so
    ''' only the theme's default CheckBox skin can apply.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlCheckBoxSeparateVoiceServices() As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.CheckBox
        __ctrl = New Global.TCAdmin.SDK.Web.UI.CheckBox()
        Me.CheckBoxSeparateVoiceServices = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "CheckBoxSeparateVoiceServices"
        __ctrl.Text = "Separate service limit for voice"
        ' Calls separateVoiceServicesSwitch, which shows or hides the voice service limit row
        ' below.
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("onclick", "separateVoiceServicesSwitch();")
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the caption for the voice service limit row.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlLabelVoiceServiceLimit() As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Label
        __ctrl = New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelVoiceServiceLimit = __ctrl
        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelVoiceServiceLimit"
        __ctrl.Text = "Voice Service Limit:"
        __ctrl.EnableViewState = False
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the FieldName cell for the voice service limit row.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control24() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldName")
        Dim __ctrl1 As Global.TCAdmin.SDK.Web.UI.Label
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "            "))
        __ctrl1 = Me.__BuildControlLabelVoiceServiceLimit()
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        "))
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the voice service limit box with the same NumericTextBoxUInt skin as the other
    ''' limits.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlNumericTextBoxVoiceServiceLimit() As Global.TCAdmin.SDK.Web.UI.NumericTextBox
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.NumericTextBox
        __ctrl = New Global.TCAdmin.SDK.Web.UI.NumericTextBox()
        Me.NumericTextBoxVoiceServiceLimit = __ctrl
        __ctrl.SkinID = "NumericTextBoxUInt"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "NumericTextBoxVoiceServiceLimit"
        __ctrl.ToolTip = "Limit the number of voice services that can be created. Set to 0 to disable. When this limit is reached the billing API and resellers will not be able to create more voice services on this server."
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the FieldValue cell holding the voice service limit box.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control25() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldValue")
        Dim __ctrl1 As Global.TCAdmin.SDK.Web.UI.NumericTextBox
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "            "))
        __ctrl1 = Me.__BuildControlNumericTextBoxVoiceServiceLimit()
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        "))
        Return __ctrl
    End Function

    ''' <summary>
    ''' Adds both cells to the voice service limit row.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control23(ByVal __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCellCollection)
        Dim __ctrl1 As Global.System.Web.UI.HtmlControls.HtmlTableCell = Me.__BuildControl__control24()
        __ctrl.Add(__ctrl1)
        Dim __ctrl2 As Global.System.Web.UI.HtmlControls.HtmlTableCell = Me.__BuildControl__control25()
        __ctrl.Add(__ctrl2)
    End Sub

    ''' <summary>
    ''' Builds the voice service limit row. For example, ticking the checkbox sets the row's display
    ''' to an empty string and the row shows. Clearing the checkbox sets none and the row hides
    ''' again.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlTRSeparateVoiceServices() As Global.System.Web.UI.HtmlControls.HtmlTableRow
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableRow
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableRow()
        Me.TRSeparateVoiceServices = __ctrl
        __ctrl.ID = "TRSeparateVoiceServices"
        ' Hidden until separateVoiceServicesSwitch runs, even when the checkbox comes back checked
        ' after a postback, unless server code changes the style.
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: none;")
        ' The cells are added after the hidden style is set. A field inside a row hidden with
        ' display none is still submitted with the form, so the voice limit reaches the server
        ' even while its row is hidden.
        Me.__BuildControl__control23(__ctrl.Cells)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the checkbox for a separate voice slot limit. It is the slot counterpart of the voice
    ''' service checkbox above and is skinned the same way.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlCheckBoxSeparateVoiceSlots() As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.CheckBox
        __ctrl = New Global.TCAdmin.SDK.Web.UI.CheckBox()
        Me.CheckBoxSeparateVoiceSlots = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "CheckBoxSeparateVoiceSlots"
        __ctrl.Text = "Separate slots limit for voice"
        ' Calls separateVoiceSlotsSwitch, which shows or hides the voice slot limit row below.
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("onclick", "separateVoiceSlotsSwitch();")
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the caption for the voice slot limit row.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlLabelVoiceSlotLimit() As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Label
        __ctrl = New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelVoiceSlotLimit = __ctrl
        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelVoiceSlotLimit"
        __ctrl.Text = "Voice Slots Limit:"
        __ctrl.EnableViewState = False
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the FieldName cell for the voice slot limit row.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control27() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldName")
        Dim __ctrl1 As Global.TCAdmin.SDK.Web.UI.Label
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "            "))
        __ctrl1 = Me.__BuildControlLabelVoiceSlotLimit()
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        "))
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the voice slot limit box with the NumericTextBoxUInt skin.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlNumericTextBoxVoiceSlotLimit() As Global.TCAdmin.SDK.Web.UI.NumericTextBox
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.NumericTextBox
        __ctrl = New Global.TCAdmin.SDK.Web.UI.NumericTextBox()
        Me.NumericTextBoxVoiceSlotLimit = __ctrl
        __ctrl.SkinID = "NumericTextBoxUInt"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "NumericTextBoxVoiceSlotLimit"
        __ctrl.ToolTip = "Limit the number of voice slots that can be created. Set to 0 to disable. When this limit is reached the billing API and resellers will not be able to create more voice services on this server."
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the FieldValue cell for the voice slot limit box.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control28() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldValue")
        Dim __ctrl1 As Global.TCAdmin.SDK.Web.UI.NumericTextBox
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "            "))
        __ctrl1 = Me.__BuildControlNumericTextBoxVoiceSlotLimit()
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        "))
        Return __ctrl
    End Function

    ''' <summary>
    ''' Adds both cells to the voice slot limit row.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control26(ByVal __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCellCollection)
        Dim __ctrl1 As Global.System.Web.UI.HtmlControls.HtmlTableCell = Me.__BuildControl__control27()
        __ctrl.Add(__ctrl1)
        Dim __ctrl2 As Global.System.Web.UI.HtmlControls.HtmlTableCell = Me.__BuildControl__control28()
        __ctrl.Add(__ctrl2)
    End Sub

    ''' <summary>
    ''' Builds the voice slot limit row. separateVoiceSlotsSwitch shows and hides it by its
    ''' ClientID.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlTRSeparateVoiceSlots() As Global.System.Web.UI.HtmlControls.HtmlTableRow
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableRow
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableRow()
        Me.TRSeparateVoiceSlots = __ctrl
        __ctrl.ID = "TRSeparateVoiceSlots"
        ' Hidden until separateVoiceSlotsSwitch runs, even when the checkbox comes back checked
        ' after a postback, unless server code changes the style.
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: none;")
        Me.__BuildControl__control26(__ctrl.Cells)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the extract speed caption.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlLabelExtractSpeed() As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Label
        __ctrl = New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelExtractSpeed = __ctrl
        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelExtractSpeed"
        __ctrl.EnableViewState = False
        __ctrl.Text = "Extract Speed:"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the extract speed box with the same numeric skin as the limits.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlNumericTextBoxExtractSpeed() As Global.TCAdmin.SDK.Web.UI.NumericTextBox
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.NumericTextBox
        __ctrl = New Global.TCAdmin.SDK.Web.UI.NumericTextBox()
        Me.NumericTextBoxExtractSpeed = __ctrl
        __ctrl.SkinID = "NumericTextBoxUInt"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "NumericTextBoxExtractSpeed"
        ' As the tooltip states, the unit is KB/s and 0 means no limit. For example, 500 would
        ' hold extraction to about 500 KB/s, except for RAR archives.
        __ctrl.ToolTip = "The speed in <b>KB/s</b> when extracting game/voice server files. Use this to reduce CPU and disk usage while extracting. Set to 0 to disable. The speed limit does not apply to RAR files."
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the file copy speed caption.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlLabelFileCopySpeed() As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Label
        __ctrl = New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelFileCopySpeed = __ctrl
        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelFileCopySpeed"
        __ctrl.EnableViewState = False
        __ctrl.Text = "File Copy Speed:"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the file copy speed box. It does for local file copying what the extract speed box
    ''' does for extraction, with the same skin.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlNumericTextBoxFileCopySpeed() As Global.TCAdmin.SDK.Web.UI.NumericTextBox
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.NumericTextBox
        __ctrl = New Global.TCAdmin.SDK.Web.UI.NumericTextBox()
        Me.NumericTextBoxFileCopySpeed = __ctrl
        __ctrl.SkinID = "NumericTextBoxUInt"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "NumericTextBoxFileCopySpeed"
        __ctrl.ToolTip = "The speed in <b>KB/s</b> when copying local game/voice server files. Use this to reduce CPU and disk usage while copying files. Set to 0 to disable."
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the caption for the allowed games list. The panel puts it in a cell with the extra
    ''' Top class, to match the tall cell that holds the list.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlLabelAllowedGames() As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Label
        __ctrl = New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelAllowedGames = __ctrl
        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelAllowedGames"
        __ctrl.Text = "Allowed Games:"
        __ctrl.EnableViewState = False
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the allowed games list. No SkinID is set, so the theme's default ListBox skin
    ''' applies. The inline min-width style is added after the skin call.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlListBoxAllowedGames() As Global.TCAdmin.SDK.Web.UI.ListBox
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.ListBox
        __ctrl = New Global.TCAdmin.SDK.Web.UI.ListBox()
        Me.ListBoxAllowedGames = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "min-width:300px")
        __ctrl.ID = "ListBoxAllowedGames"
        __ctrl.DataTextField = "NameWithVersion"
        ' Values come from the bound objects' TeamSpeakId property and texts from NameWithVersion.
        __ctrl.DataValueField = "TeamSpeakId"
        ' With multiple selection, read every item's Selected flag, because SelectedValue returns
        ' only the first selected item.
        __ctrl.SelectionMode = Global.System.Web.UI.WebControls.ListSelectionMode.Multiple
        ' Eight rows are visible at once, and longer lists scroll inside the box.
        __ctrl.Rows = 8
        __ctrl.ToolTip = "Select the game and voice types that can be installed on this server by the billing API, resellers or server owner."
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the suspended services checkbox. It has no script and no AutoPostBack, so it changes
    ''' only with the next submit.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlCheckBoxSkipSuspendedServices() As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.CheckBox
        __ctrl = New Global.TCAdmin.SDK.Web.UI.CheckBox()
        Me.CheckBoxSkipSuspendedServices = __ctrl
        __ctrl.SkinID = "CheckBox"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "CheckBoxSkipSuspendedServices"
        __ctrl.Text = "Exclude suspended services from load balancing "
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the default affinity caption.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlLabelDefaultAffinity() As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Label
        __ctrl = New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelDefaultAffinity = __ctrl
        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelDefaultAffinity"
        __ctrl.EnableViewState = False
        __ctrl.Text = "Default Affinity:"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the FieldName cell for the affinity row. Its whitespace literals are wider than the
    ''' others, which changes only the rendered indentation.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control30() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldName")
        Dim __ctrl1 As Global.TCAdmin.SDK.Web.UI.Label
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                    "))
        __ctrl1 = Me.__BuildControlLabelDefaultAffinity()
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                "))
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the affinity picker. As with the server pickers, InitializeAsUserControl builds its
    ''' own tree against this page. No attributes are passed, so it runs with its own defaults.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlDefaultAffinity() As Global.ASP.interface_base_usercontrols_objectselection_serviceaffinity_ascx
        Dim __ctrl As Global.ASP.interface_base_usercontrols_objectselection_serviceaffinity_ascx
        __ctrl = New Global.ASP.interface_base_usercontrols_objectselection_serviceaffinity_ascx()
        Me.DefaultAffinity = __ctrl
        __ctrl.InitializeAsUserControl(Me.Page)
        __ctrl.ID = "DefaultAffinity"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the notice that follows the affinity picker in the same cell. It starts hidden, so a
    ''' normal render shows only the picker.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlLabelRestartMonitorForAffinity() As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Label
        __ctrl = New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelRestartMonitorForAffinity = __ctrl
        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelRestartMonitorForAffinity"
        ' Unlike the other labels, view state stays on, so a Visible or Text change made in code
        ' survives postbacks.
        __ctrl.EnableViewState = True
        __ctrl.Text = "You must restart the monitor before setting the affinity"
        ' A hidden label renders no HTML at all, so client script cannot reveal it. Only server
        ' code can.
        __ctrl.Visible = False
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the FieldValue cell for the affinity row. It holds two controls, the picker and then
    ''' the notice, so the notice renders right after the picker once server code makes it visible.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control31() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldValue")
        Dim __ctrl1 As Global.ASP.interface_base_usercontrols_objectselection_serviceaffinity_ascx
        Dim __ctrl2 As Global.TCAdmin.SDK.Web.UI.Label
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                    "))
        __ctrl1 = Me.__BuildControlDefaultAffinity()
        __parser.AddParsedSubObject(__ctrl1)
        ' Separates the picker from the notice. Because the notice renders nothing while hidden,
        ' this whitespace is all that follows the picker on a normal render.
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                    "))
        __ctrl2 = Me.__BuildControlLabelRestartMonitorForAffinity()
        __parser.AddParsedSubObject(__ctrl2)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                "))
        Return __ctrl
    End Function

    ''' <summary>
    ''' Adds the caption cell and the picker cell to the affinity row.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control29(ByVal __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCellCollection)
        Dim __ctrl1 As Global.System.Web.UI.HtmlControls.HtmlTableCell = Me.__BuildControl__control30()
        __ctrl.Add(__ctrl1)
        Dim __ctrl2 As Global.System.Web.UI.HtmlControls.HtmlTableCell = Me.__BuildControl__control31()
        __ctrl.Add(__ctrl2)
    End Sub

    ''' <summary>
    ''' Builds the affinity row. It has no inline style and no script refers to it, so whether it
    ''' shows is left to server code.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlTRDefaultAffinity() As Global.System.Web.UI.HtmlControls.HtmlTableRow
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableRow
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableRow()
        Me.TRDefaultAffinity = __ctrl
        __ctrl.ID = "TRDefaultAffinity"
        Me.__BuildControl__control29(__ctrl.Cells)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the panel that holds the whole form table. Its children are the resource literal, the
    ''' field controls and the markup literals between them, all added in render order. Child view
    ''' state is restored by position, so the same sequence must be built on every request.
    ''' Inserting a control in the middle shifts every later position, literals included.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlPanelGameHosting() As Global.TCAdmin.SDK.Web.UI.Panel
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Panel
        __ctrl = New Global.TCAdmin.SDK.Web.UI.Panel()
        Me.PanelGameHosting = __ctrl
        __ctrl.SkinID = "Panel"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "PanelGameHosting"
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        ' This literal is a slice of the shared string resource, taken by offset and length. It
        ' depends on the resource pointer that FrameworkInitialize sets before the tree is built.
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(678, 263, True))
        ' The resource slice starts at offset 678 and runs for 263 characters, so it ends at
        ' offset 941 of the shared resource. The literals that follow close cells and rows, and
        ' the last one closes the table. The markup is therefore well formed only if this slice
        ' opens the table and the first value cell.
        Dim __ctrl1 As Global.TCAdmin.SDK.Web.UI.CheckBox = Me.__BuildControlCheckBoxGameHostingEnabled()
        __parser.AddParsedSubObject(__ctrl1)
        ' Each literal between two controls closes the cell and row of the control before it and
        ' opens the next row. Literal text and builder calls alternate, so moving a builder call
        ' without its literal breaks the table layout.
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        </td>" & vbCrLf & "    </tr>" & vbCrLf & "    <tr>" & vbCrLf & "        <td class=""FieldName"">" & vbCrLf & "        </td>" & vbCrLf & "        <td class=""FieldValue"">" & vbCrLf & "            "))
        Dim __ctrl2 As Global.TCAdmin.SDK.Web.UI.CheckBox = Me.__BuildControlCheckBoxGameMonitorEnabled()
        __parser.AddParsedSubObject(__ctrl2)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        </td>" & vbCrLf & "    </tr>" & vbCrLf & "    <tr>" & vbCrLf & "        <td class=""FieldName"">" & vbCrLf & "        </td>" & vbCrLf & "        <td class=""FieldValue"">" & vbCrLf & "            "))
        Dim __ctrl3 As Global.TCAdmin.SDK.Web.UI.CheckBox = Me.__BuildControlCheckBoxDisableNewServices()
        __parser.AddParsedSubObject(__ctrl3)
        ' This literal opens a row and leaves its FieldName cell open, so the next control added
        ' is the caption. The literal after it moves on to the FieldValue cell for the text box.
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        </td>" & vbCrLf & "    </tr>" & vbCrLf & "    <tr>" & vbCrLf & "        <td class=""FieldName"">" & vbCrLf & "            "))
        Dim __ctrl4 As Global.TCAdmin.SDK.Web.UI.Label = Me.__BuildControlLabelGameFilesPath()
        __parser.AddParsedSubObject(__ctrl4)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        </td>" & vbCrLf & "        <td class=""FieldValue"">" & vbCrLf & "            "))
        Dim __ctrl5 As Global.TCAdmin.SDK.Web.UI.TextBox = Me.__BuildControlTextBoxGameFilesPath()
        __parser.AddParsedSubObject(__ctrl5)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        </td>" & vbCrLf & "    </tr>" & vbCrLf & "    <tr>" & vbCrLf & "        <td class=""FieldName"">" & vbCrLf & "            "))
        Dim __ctrl6 As Global.TCAdmin.SDK.Web.UI.Label = Me.__BuildControlLabelUserFilesPath()
        __parser.AddParsedSubObject(__ctrl6)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        </td>" & vbCrLf & "        <td class=""FieldValue"">" & vbCrLf & "            "))
        Dim __ctrl7 As Global.TCAdmin.SDK.Web.UI.TextBox = Me.__BuildControlTextBoxUserFilesPath()
        __parser.AddParsedSubObject(__ctrl7)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        </td>" & vbCrLf & "    </tr>" & vbCrLf & "    <tr>" & vbCrLf & "        <td class=""FieldName"">" & vbCrLf & "            "))
        Dim __ctrl8 As Global.TCAdmin.SDK.Web.UI.Label = Me.__BuildControlLabelFolderTemplate()
        __parser.AddParsedSubObject(__ctrl8)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        </td>" & vbCrLf & "        <td class=""FieldValue"">" & vbCrLf & "            "))
        Dim __ctrl9 As Global.TCAdmin.SDK.Web.UI.TextBox = Me.__BuildControlTextBoxFolderTemplate()
        __parser.AddParsedSubObject(__ctrl9)
        ' The validator message sits in a div right below the text box it checks.
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "            <div class=""Validator"">"))
        Dim __ctrl10 As Global.TCAdmin.SDK.Web.UI.RequiredFieldValidator = Me.__BuildControlRequiredFieldValidatorTemplate()
        __parser.AddParsedSubObject(__ctrl10)
        ' Begins with the closing div of the validator wrapper, then ends the folder template row
        ' and opens the sharing checkbox row.
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("</div>" & vbCrLf & "        </td>" & vbCrLf & "    </tr>" & vbCrLf & "    <tr>" & vbCrLf & "        <td class=""FieldName"">" & vbCrLf & "        </td>" & vbCrLf & "        <td class=""FieldValue"">" & vbCrLf & "            "))
        Dim __ctrl11 As Global.TCAdmin.SDK.Web.UI.CheckBox = Me.__BuildControlCheckBoxEnableSharing()
        __parser.AddParsedSubObject(__ctrl11)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        </td>" & vbCrLf & "    </tr>" & vbCrLf & "    "))
        ' The server-side rows render their own tr tags, so the literals around them carry only
        ' whitespace.
        Dim __ctrl12 As Global.System.Web.UI.HtmlControls.HtmlTableRow = Me.__BuildControlTRShareMethod()
        ' The three share rows follow the sharing checkbox directly, in the order shareSwitch sets
        ' them: method, source, keep copy.
        __parser.AddParsedSubObject(__ctrl12)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "    "))
        Dim __ctrl13 As Global.System.Web.UI.HtmlControls.HtmlTableRow = Me.__BuildControlTRShareSource()
        __parser.AddParsedSubObject(__ctrl13)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "    "))
        Dim __ctrl14 As Global.System.Web.UI.HtmlControls.HtmlTableRow = Me.__BuildControlTRKeepCopy()
        __parser.AddParsedSubObject(__ctrl14)
        ' After the keep-copy row, this literal opens a plain markup row for the fast download
        ' checkbox.
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "    <tr>" & vbCrLf & "        <td class=""FieldName"">" & vbCrLf & "        </td>" & vbCrLf & "        <td class=""FieldValue"">" & vbCrLf & "            "))
        Dim __ctrl15 As Global.TCAdmin.SDK.Web.UI.CheckBox = Me.__BuildControlCheckBoxEnableFastDownload()
        __parser.AddParsedSubObject(__ctrl15)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        </td>" & vbCrLf & "    </tr>" & vbCrLf & "    "))
        ' The four fast download rows come straight after their checkbox: source server, save
        ' path, folder template and URL.
        Dim __ctrl16 As Global.System.Web.UI.HtmlControls.HtmlTableRow = Me.__BuildControlTRFastDownloadSource()
        __parser.AddParsedSubObject(__ctrl16)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "    "))
        Dim __ctrl17 As Global.System.Web.UI.HtmlControls.HtmlTableRow = Me.__BuildControlTRFastDownloadSavePath()
        __parser.AddParsedSubObject(__ctrl17)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "    "))
        Dim __ctrl18 As Global.System.Web.UI.HtmlControls.HtmlTableRow = Me.__BuildControlTRFastDownloadFolderTemplate()
        __parser.AddParsedSubObject(__ctrl18)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "    "))
        Dim __ctrl19 As Global.System.Web.UI.HtmlControls.HtmlTableRow = Me.__BuildControlTRFastDownloadUrl()
        __parser.AddParsedSubObject(__ctrl19)
        ' Empty FieldName cells keep the checkbox rows aligned with the labelled rows.
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "    <tr>" & vbCrLf & "        <td class=""FieldName""></td>" & vbCrLf & "        <td class=""FieldValue"">"))
        ' The load balancing and limit controls below sit in plain markup rows that the browser
        ' script never touches. Only the two voice limit rows can be switched on the client.
        Dim __ctrl20 As Global.TCAdmin.SDK.Web.UI.CheckBox = Me.__BuildControlCheckBoxIncludeVirtualInLoadBalancing()
        __parser.AddParsedSubObject(__ctrl20)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("</td>" & vbCrLf & "    </tr>" & vbCrLf & "    <tr>" & vbCrLf & "        <td class=""FieldName"">" & vbCrLf & "            "))
        Dim __ctrl21 As Global.TCAdmin.SDK.Web.UI.Label = Me.__BuildControlLabelServiceLimit()
        __parser.AddParsedSubObject(__ctrl21)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        </td>" & vbCrLf & "        <td class=""FieldValue"">" & vbCrLf & "            "))
        Dim __ctrl22 As Global.TCAdmin.SDK.Web.UI.NumericTextBox = Me.__BuildControlNumericTextBoxServiceLimit()
        __parser.AddParsedSubObject(__ctrl22)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        </td>" & vbCrLf & "    </tr>" & vbCrLf & "    <tr>" & vbCrLf & "        <td class=""FieldName"">" & vbCrLf & "            "))
        Dim __ctrl23 As Global.TCAdmin.SDK.Web.UI.Label = Me.__BuildControlLabelSlotLimit()
        __parser.AddParsedSubObject(__ctrl23)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        </td>" & vbCrLf & "        <td class=""FieldValue"">" & vbCrLf & "            "))
        Dim __ctrl24 As Global.TCAdmin.SDK.Web.UI.NumericTextBox = Me.__BuildControlNumericTextBoxSlotLimit()
        __parser.AddParsedSubObject(__ctrl24)
        ' Ends the slot limit row and opens a row with an empty caption cell for the voice
        ' services checkbox. That checkbox and its hidden row come as a pair, and the same pairing
        ' repeats for voice slots.
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        </td>" & vbCrLf & "    </tr>" & vbCrLf & "    <tr>" & vbCrLf & "        <td class=""FieldName""></td>" & vbCrLf & "        <td class=""FieldValue"">"))
        Dim __ctrl25 As Global.TCAdmin.SDK.Web.UI.CheckBox = Me.__BuildControlCheckBoxSeparateVoiceServices()
        __parser.AddParsedSubObject(__ctrl25)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("</td>" & vbCrLf & "    </tr>" & vbCrLf & "    "))
        Dim __ctrl26 As Global.System.Web.UI.HtmlControls.HtmlTableRow = Me.__BuildControlTRSeparateVoiceServices()
        __parser.AddParsedSubObject(__ctrl26)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "    <tr>" & vbCrLf & "        <td class=""FieldName""></td>" & vbCrLf & "        <td class=""FieldValue"">"))
        Dim __ctrl27 As Global.TCAdmin.SDK.Web.UI.CheckBox = Me.__BuildControlCheckBoxSeparateVoiceSlots()
        __parser.AddParsedSubObject(__ctrl27)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("</td>" & vbCrLf & "    </tr>" & vbCrLf & "    "))
        Dim __ctrl28 As Global.System.Web.UI.HtmlControls.HtmlTableRow = Me.__BuildControlTRSeparateVoiceSlots()
        __parser.AddParsedSubObject(__ctrl28)
        ' Opens the extract speed row. From here on, several literals close a cell directly after
        ' its control with no line break, which changes only the whitespace.
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "    <tr>" & vbCrLf & "        <td class=""FieldName"">" & vbCrLf & "            "))
        Dim __ctrl29 As Global.TCAdmin.SDK.Web.UI.Label = Me.__BuildControlLabelExtractSpeed()
        __parser.AddParsedSubObject(__ctrl29)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("</td>" & vbCrLf & "        <td class=""FieldValue"">"))
        Dim __ctrl30 As Global.TCAdmin.SDK.Web.UI.NumericTextBox = Me.__BuildControlNumericTextBoxExtractSpeed()
        __parser.AddParsedSubObject(__ctrl30)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("</td>" & vbCrLf & "    </tr>" & vbCrLf & "    <tr>" & vbCrLf & "        <td class=""FieldName"">" & vbCrLf & "            "))
        Dim __ctrl31 As Global.TCAdmin.SDK.Web.UI.Label = Me.__BuildControlLabelFileCopySpeed()
        __parser.AddParsedSubObject(__ctrl31)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("</td>" & vbCrLf & "        <td class=""FieldValue"">"))
        Dim __ctrl32 As Global.TCAdmin.SDK.Web.UI.NumericTextBox = Me.__BuildControlNumericTextBoxFileCopySpeed()
        __parser.AddParsedSubObject(__ctrl32)
        ' The allowed games row uses the FieldName Top and FieldValue Top classes. They are the
        ' only field cells here with a second class, and they hold the eight-row list box.
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("</td>" & vbCrLf & "    </tr>" & vbCrLf & "    <tr>" & vbCrLf & "        <td class=""FieldName Top"">" & vbCrLf & "            "))
        Dim __ctrl33 As Global.TCAdmin.SDK.Web.UI.Label = Me.__BuildControlLabelAllowedGames()
        __parser.AddParsedSubObject(__ctrl33)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("</td>" & vbCrLf & "        <td class=""FieldValue Top"">" & vbCrLf & "            "))
        Dim __ctrl34 As Global.TCAdmin.SDK.Web.UI.ListBox = Me.__BuildControlListBoxAllowedGames()
        __parser.AddParsedSubObject(__ctrl34)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        </td>" & vbCrLf & "    </tr>" & vbCrLf & "    <tr>" & vbCrLf & "        <td class=""FieldName""></td>" & vbCrLf & "        <td class=""FieldValue"">" & vbCrLf & "            "))
        Dim __ctrl35 As Global.TCAdmin.SDK.Web.UI.CheckBox = Me.__BuildControlCheckBoxSkipSuspendedServices()
        __parser.AddParsedSubObject(__ctrl35)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        </td>" & vbCrLf & "    </tr>" & vbCrLf & "    "))
        Dim __ctrl36 As Global.System.Web.UI.HtmlControls.HtmlTableRow = Me.__BuildControlTRDefaultAffinity()
        __parser.AddParsedSubObject(__ctrl36)
        ' Closes the table. Any row added after the affinity row must go before this literal.
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "    <tr>" & vbCrLf & "        <td class=""TCAdmin_VerticalSpacer"" colspan=""2"">" & vbCrLf & "        </td>" & vbCrLf & "    </tr>" & vbCrLf & "</table>" & vbCrLf))
        ' Returns the filled panel. The tree builder adds it to this control as its first child.
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the script block. It gets no child controls, and its whole output comes from the
    ''' render delegate set below.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlRadScriptBlock1() As Global.Telerik.Web.UI.RadScriptBlock
        Dim __ctrl As Global.Telerik.Web.UI.RadScriptBlock
        __ctrl = New Global.Telerik.Web.UI.RadScriptBlock()
        Me.RadScriptBlock1 = __ctrl
        __ctrl.ID = "RadScriptBlock1"
        ' SetRenderMethodDelegate makes the block call __RenderRadScriptBlock1 when it renders, in
        ' place of rendering children. ClientID values are therefore read late, after any ID or
        ' naming changes made earlier in the request.
        __ctrl.SetRenderMethodDelegate(New Global.System.Web.UI.RenderMethod(AddressOf Me.__RenderRadScriptBlock1))
        Return __ctrl
    End Function

    ''' <summary>
    ''' Writes the client functions, filling in ClientIDs at render time so the ids match whatever
    ''' naming container prefix the control ends up with. Every control referenced here must render.
    ''' A control with Visible False writes no element, so $get returns null and the function throws
    ''' on .style.
    ''' </summary>
    Private Sub __RenderRadScriptBlock1(ByVal __w As Global.System.Web.UI.HtmlTextWriter, ByVal parameterContainer As Global.System.Web.UI.Control)
        ' $get and $find come from the ASP.NET AJAX client library, so that library must be loaded
        ' on the page before any of these functions runs. $get returns a DOM element by id, and
        ' $find returns a registered client component.
        __w.Write(vbCrLf & vbCrLf & "    <script type=""text/javascript"">" & vbCrLf & "        function shareSwitch() {" & vbCrLf & "            var checked = $get(""")
        ' shareSwitch reads the checked property of the element with this ClientID, so that id has
        ' to belong to the checkbox input itself. The id written here is the full id, with any
        ' naming container prefixes.
        __w.Write(CheckBoxEnableSharing.ClientID)
        __w.Write(""").checked;" & vbCrLf & "            $get(""")
        ' shareSwitch on a first page: all three share rows start hidden by their inline style.
        ' Ticking sharing makes checked true, so the method row gets an empty display and shows,
        ' while the source and keep-copy rows get none. Clearing the box reverses both.
        __w.Write(TRShareMethod.ClientID)
        ' Setting display to "" drops the inline none and falls back to the stylesheet, which
        ' shows the row.
        __w.Write(""").style.display = checked ? """" : ""none"";" & vbCrLf & "            $get(""")
        __w.Write(TRShareSource.ClientID)
        ' The source and keep-copy rows always take the opposite state of the share method row, so
        ' sharing and fetching files from another server are exclusive in the form.
        __w.Write(""").style.display = checked ? ""none"" : """";" & vbCrLf & "            $get(""")
        __w.Write(TRKeepCopy.ClientID)
        ' Uses $find rather than $get because the picker is a client component, and get_value
        ' returns the selected item's value.
        __w.Write(""").style.display = checked ? ""none"" : """";" & vbCrLf & "        }" & vbCrLf & vbCrLf & "        function fastDownloadSwitch() {" & vbCrLf & "            var fdservers = $find(""")
        ' The picker's inner list is looked up with $find, so it must be registered as a client
        ' component by the time the checkbox is clicked. If $find returns null, the get_value call
        ' on the next line throws, even when fast downloads are being switched off.
        __w.Write(ServersFastDownload.DropDownList.ClientID)
        ' An empty value means the picker's empty item is selected, which the script treats as
        ' local fast downloads (localfd).
        __w.Write(""");" & vbCrLf & "            var localfd = fdservers.get_value() == """";" & vbCrLf & "            var enabled = $get(""")
        ' fastDownloadSwitch, traced: enabled with the empty item selected shows all four rows.
        ' Enabled with a server selected shows only the source row. Disabled hides all four,
        ' whatever the picker holds.
        __w.Write(CheckBoxEnableFastDownload.ClientID)
        __w.Write(""").checked;" & vbCrLf & "            $get(""")
        __w.Write(TRFastDownloadSource.ClientID)
        __w.Write(""").style.display = enabled ? """" : ""none"";" & vbCrLf & "            $get(""")
        __w.Write(TRFastDownloadSavePath.ClientID)
        ' & on two booleans yields 1 or 0, which the ternary reads as true or false. For example,
        ' true & false gives 0, so the row gets "none".
        __w.Write(""").style.display = enabled & localfd ? """" : ""none"";" & vbCrLf & "            $get(""")
        __w.Write(TRFastDownloadFolderTemplate.ClientID)
        __w.Write(""").style.display = enabled & localfd ? """" : ""none"";" & vbCrLf & "            $get(""")
        __w.Write(TRFastDownloadUrl.ClientID)
        ' separateVoiceSlotsSwitch reads one checkbox and sets one row. Checked gives an empty
        ' display, so the voice slot row shows. Cleared gives none, so the row hides.
        __w.Write(""").style.display = enabled & localfd ? """" : ""none"";" & vbCrLf & "        }" & vbCrLf & vbCrLf & "        function separateVoiceSlotsSwitch() {" & vbCrLf & "            var enabled = $get(""")
        __w.Write(CheckBoxSeparateVoiceSlots.ClientID)
        __w.Write(""").checked;" & vbCrLf & "            $get(""")
        __w.Write(TRSeparateVoiceSlots.ClientID)
        ' separateVoiceServicesSwitch does the same for the voice service checkbox and its row.
        __w.Write(""").style.display = enabled ? """" : ""none"";" & vbCrLf & "        }" & vbCrLf & vbCrLf & "        function separateVoiceServicesSwitch() {" & vbCrLf & "            var enabled = $get(""")
        __w.Write(CheckBoxSeparateVoiceServices.ClientID)
        __w.Write(""").checked;" & vbCrLf & "            $get(""")
        __w.Write(TRSeparateVoiceServices.ClientID)
        ' fastDownloadServerSelected takes a client selection event from a picker. It sets the
        ' three local rows from the chosen item's value alone.
        __w.Write(""").style.display = enabled ? """" : ""none"";" & vbCrLf & "        }" & vbCrLf & vbCrLf & "        function fastDownloadServerSelected(sender, args) {" & vbCrLf & "            var item = args.get_item();" & vbCrLf & "            var enabled = $get(""")
        __w.Write(CheckBoxEnableFastDownload.ClientID)
        ' Traced: choosing the picker's empty item makes localfd true, so the save path, template
        ' and URL rows show. Choosing any server makes localfd false and hides those three rows.
        ' The source row is not touched by this function.
        __w.Write(""").checked;" & vbCrLf & "            var localfd = item.get_value() == """";" & vbCrLf & "            $get(""")
        __w.Write(TRFastDownloadSavePath.ClientID)
        __w.Write(""").style.display = localfd ? """" : ""none"";" & vbCrLf & "            $get(""")
        __w.Write(TRFastDownloadFolderTemplate.ClientID)
        __w.Write(""").style.display = localfd ? """" : ""none"";" & vbCrLf & "            $get(""")
        __w.Write(TRFastDownloadUrl.ClientID)
        ' Closes the last function and the script tag. Each $get above targets a row or checkbox
        ' that this class builds without setting Visible, so each id is present in the output
        ' unless server code hides that control.
        __w.Write(""").style.display = localfd ? """" : ""none"";" & vbCrLf & "        }" & vbCrLf & "    </script>" & vbCrLf & vbCrLf)
    End Sub

    ''' <summary>
    ''' Assembles this control's children in order: the panel, a newline literal, the script block
    ''' and a final newline. The container passed in is this same control.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControlTree(ByVal __ctrl As interface_gamehosting_usercontrols_serverdetails_ascx)
        ' The panel is added first and the script block after it, so the functions render below
        ' the form rows.
        Dim __ctrl1 As Global.TCAdmin.SDK.Web.UI.Panel = Me.__BuildControlPanelGameHosting()
        Dim __ctrl2 As Global.Telerik.Web.UI.RadScriptBlock
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf))
        __ctrl2 = Me.__BuildControlRadScriptBlock1()
        __parser.AddParsedSubObject(__ctrl2)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf))
    End Sub

    ''' <summary>
    ''' FrameworkInitialize runs for each new instance, so the whole tree is rebuilt for every
    ''' request that creates this control. The defaults set in the builders are in place before view
    ''' state and posted values are applied.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Protected Overrides Sub FrameworkInitialize()
        ' Base initialization runs first. The resource pointer must be set before the tree is
        ' built, because the panel's first literal is read from that resource.
        MyBase.FrameworkInitialize()
        Me.SetStringResourcePointer(Global.ASP.interface_gamehosting_usercontrols_serverdetails_ascx.__stringResource, 0)
        ' Passing Me makes this control the parent of the panel and the script block, and the
        ' naming container for every ID assigned in the builders.
        Me.__BuildControlTree(Me)
    End Sub

End Class
End Namespace
