' Builds and renders a settings panel in which a form builder chooses where a list field gets its
' items: a start index, a source selector, a custom-list block and a file-system block.
' FrameworkInitialize calls __BuildControlTree, which creates seven top-level children in a fixed
' order. Each builder method stores its control in a member field before returning it, and the two
' larger PlaceHolders are filled with literal table markup placed between their labels and inputs.
' At render time __Render__control1 writes those seven children by position and adds the Source
' row between them. The script block emits a ConfigureItems function, called by both configure
' buttons, that opens ItemBuilder.aspx in a dialog, passing the hidden field's client ID and, when
' AJAX is active, the AJAX manager's ID.
Imports System.Web
Imports System.Web.UI
Imports TCAdmin.SDK
Imports TCAdmin.SDK.Web
Imports TCAdmin.SDK.Web.UI
Imports Web.Base
Imports TCAdmin.SDK.Misc
Imports Telerik.Web.UI

Namespace ASP
    
    ''' <summary>
    ''' Each builder method below assigns its new control to a same-named member before returning
    ''' it, so other members of the class can reach every input through those fields once
    ''' FrameworkInitialize has run.
    ''' </summary>
    <System.Runtime.CompilerServices.CompilerGlobalScope()>  _
    Public Class interface_base_usercontrols_dynamicforms_formbuilder_common_itemsource_ascx
        Inherits Web.Base.ItemSource
        
        ''' <summary>
        ''' Gives typed access to the request's profile. CType throws InvalidCastException if
        ''' Context.Profile is some other profile type.
        ''' </summary>
        Protected ReadOnly Property Profile() As System.Web.Profile.DefaultProfile
            Get
                Return CType(Me.Context.Profile,System.Web.Profile.DefaultProfile)
            End Get
        End Property
        
        ''' <summary>
        ''' Returning False turns off name-based wiring of events such as Page_Load for this
        ''' control, so any handler has to be attached explicitly.
        ''' </summary>
        Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
            Get
                Return false
            End Get
        End Property
        
        ''' <summary>
        ''' Casts the running HttpApplication to global_asax, and fails with InvalidCastException in
        ''' the same way if the application is of a different type.
        ''' </summary>
        Protected ReadOnly Property ApplicationInstance() As global_asax
            Get
                Return CType(Me.Context.ApplicationInstance,global_asax)
            End Get
        End Property
        
        ''' <summary>
        ''' Creates child 0, the AJAX manager proxy. This method gives it only an ID and configures
        ''' no AJAX settings on it.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControlRadAjaxManagerProxy1() As Telerik.Web.UI.RadAjaxManagerProxy
            Dim __ctrl As Telerik.Web.UI.RadAjaxManagerProxy
            __ctrl = New Telerik.Web.UI.RadAjaxManagerProxy()
            Me.RadAjaxManagerProxy1 = __ctrl
            __ctrl.ID = "RadAjaxManagerProxy1"
            Return __ctrl
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControlLabelStartIndex() As TCAdmin.SDK.Web.UI.Label
            Dim __ctrl As TCAdmin.SDK.Web.UI.Label
            __ctrl = New TCAdmin.SDK.Web.UI.Label()
            Me.LabelStartIndex = __ctrl
            __ctrl.SkinID = "Label"
            ' SkinID must be set before ApplyStyleSheetSkin, because the call picks the theme skin
            ' by that ID. Properties assigned after the call override whatever the skin set.
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "LabelStartIndex"
            ' View state is off because this builder assigns the caption again on every request,
            ' so the label has nothing to carry across postbacks.
            __ctrl.EnableViewState = false
            __ctrl.Text = "Start Index:"
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' Sets zero decimal digits on the start-index box's number format so it shows whole
        ''' numbers. The text box builder calls this with its own NumberFormat object.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control2(ByVal __ctrl As Telerik.Web.UI.NumberFormatSettings)
            __ctrl.DecimalDigits = 0
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControlNumericTextBoxStartIndex() As TCAdmin.SDK.Web.UI.NumericTextBox
            Dim __ctrl As TCAdmin.SDK.Web.UI.NumericTextBox
            __ctrl = New TCAdmin.SDK.Web.UI.NumericTextBox()
            Me.NumericTextBoxStartIndex = __ctrl
            __ctrl.SkinID = "NumericTextBox"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "NumericTextBoxStartIndex"
            __ctrl.EmptyMessage = "0"
            ' MaxLength 15 fits the widest allowed entry: -70368744177664 has 14 digits plus the
            ' minus sign.
            __ctrl.MaxLength = 15
            ' The range is symmetric around zero, so negative start indices are accepted as well
            ' as positive ones.
            __ctrl.MaxValue = 70368744177664
            __ctrl.MinValue = -70368744177664
            ' 0R is a Double literal. The starting value matches the EmptyMessage of "0", so a
            ' cleared box and an untouched box both show 0.
            __ctrl.Value = 0R
            ' Per this tooltip, a start index of 5 with three selected items numbers them 5, 6 and
            ' 7.
            __ctrl.ToolTip = "The number used for the first selected item. For each additional item this value " & _ 
                "increased by 1."
            Me.__BuildControl__control2(__ctrl.NumberFormat)
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' Builds child 1, a placeholder holding one table row with the Start Index label and
        ''' numeric box. The tr and td markup is added as literal children inside the placeholder,
        ''' so hiding the placeholder drops the whole row and not just the inputs.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControlPlaceHolderIndex() As System.Web.UI.WebControls.PlaceHolder
            Dim __ctrl As System.Web.UI.WebControls.PlaceHolder
            __ctrl = New System.Web.UI.WebControls.PlaceHolder()
            Me.PlaceHolderIndex = __ctrl
            __ctrl.ID = "PlaceHolderIndex"
            ' AddParsedSubObject appends each literal or control to the placeholder's Controls in
            ' call order, and the placeholder renders them in that order.
            Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl,System.Web.UI.IParserAccessor)
            ' ChrW(13) & ChrW(10) is a CR LF pair. Here it only lays out the emitted HTML on
            ' separate lines.
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    <tr>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        <td class=""FieldName"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            "))
            Dim __ctrl1 As TCAdmin.SDK.Web.UI.Label = Me.__BuildControlLabelStartIndex
            __parser.AddParsedSubObject(__ctrl1)
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("</td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        <td class=""FieldValue"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            "))
            Dim __ctrl2 As TCAdmin.SDK.Web.UI.NumericTextBox = Me.__BuildControlNumericTextBoxStartIndex
            __parser.AddParsedSubObject(__ctrl2)
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("</td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    </tr>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)))
            Return __ctrl
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControlLabelSource() As TCAdmin.SDK.Web.UI.Label
            Dim __ctrl As TCAdmin.SDK.Web.UI.Label
            __ctrl = New TCAdmin.SDK.Web.UI.Label()
            Me.LabelSource = __ctrl
            __ctrl.SkinID = "Label"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "LabelSource"
            __ctrl.Text = "Source:"
            __ctrl.EnableViewState = false
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' Builds child 3, the Source selector, which __Render__control1 places in its own row
        ''' right after the Source label.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControlDropDownListSource() As TCAdmin.SDK.Web.UI.DropDownList
            Dim __ctrl As TCAdmin.SDK.Web.UI.DropDownList
            __ctrl = New TCAdmin.SDK.Web.UI.DropDownList()
            Me.DropDownListSource = __ctrl
            __ctrl.SkinID = "DropDownList"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "DropDownListSource"
            ' The enum is named by assembly and type strings, so renaming or moving ItemDataSource
            ' breaks this list at run time rather than at build time.
            __ctrl.EnumAssembly = "TCAdmin.SDK.Web"
            __ctrl.EnumType = "TCAdmin.SDK.Web.Resources.DynamicForms.ItemDataSource"
            ' AutoPostBack makes a change of source post the form at once, so server code can
            ' respond before the user submits anything.
            __ctrl.AutoPostBack = true
            __ctrl.ToolTip = "Specify how the items will be populated."
            Return __ctrl
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControlDialogLinkButtonConfigureItems() As TCAdmin.SDK.Web.UI.DialogLinkButton
            Dim __ctrl As TCAdmin.SDK.Web.UI.DialogLinkButton
            __ctrl = New TCAdmin.SDK.Web.UI.DialogLinkButton()
            Me.DialogLinkButtonConfigureItems = __ctrl
            __ctrl.SkinID = "DialogLinkButton"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "DialogLinkButtonConfigureItems"
            ' UseCustomOnClick together with this OnClientClick runs the ConfigureItems script.
            ' The trailing return false stops the link from starting its own postback.
            __ctrl.UseCustomOnClick = true
            __ctrl.OnClientClick = "ConfigureItems();return false;"
            __ctrl.Text = "[ Configure Items ]"
            Return __ctrl
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControlDialogLinkButtonConfigureDefaultItems() As TCAdmin.SDK.Web.UI.DialogLinkButton
            Dim __ctrl As TCAdmin.SDK.Web.UI.DialogLinkButton
            __ctrl = New TCAdmin.SDK.Web.UI.DialogLinkButton()
            Me.DialogLinkButtonConfigureDefaultItems = __ctrl
            __ctrl.SkinID = "DialogLinkButton"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "DialogLinkButtonConfigureDefaultItems"
            __ctrl.UseCustomOnClick = true
            ' This button calls the same ConfigureItems function as the other button. Both open
            ' the same dialog against the same hidden field, with the return-value and unique IDs
            ' taken from DialogLinkButtonConfigureItems.
            __ctrl.OnClientClick = "ConfigureItems();return false;"
            __ctrl.Text = "[ Configure Default Items ]"
            __ctrl.ToolTip = "Configure items shown when the form's root directory does not exist."
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' Its ClientID is passed to the item builder page as the items query value. No initial
        ''' value is set here.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControlHiddenFieldCustomItems() As TCAdmin.SDK.Web.UI.HiddenField
            Dim __ctrl As TCAdmin.SDK.Web.UI.HiddenField
            __ctrl = New TCAdmin.SDK.Web.UI.HiddenField()
            Me.HiddenFieldCustomItems = __ctrl
            __ctrl.ID = "HiddenFieldCustomItems"
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' Builds child 4, one table row with an empty name cell; the value cell holds both
        ''' configure buttons and the hidden field. All three sit in the same placeholder, so they
        ''' show or hide together.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControlPlaceHolderCustomList() As System.Web.UI.WebControls.PlaceHolder
            Dim __ctrl As System.Web.UI.WebControls.PlaceHolder
            __ctrl = New System.Web.UI.WebControls.PlaceHolder()
            Me.PlaceHolderCustomList = __ctrl
            __ctrl.ID = "PlaceHolderCustomList"
            Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl,System.Web.UI.IParserAccessor)
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    <tr>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        <td class=""FieldName"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        <td class=""FieldValue"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            "))
            Dim __ctrl1 As TCAdmin.SDK.Web.UI.DialogLinkButton = Me.__BuildControlDialogLinkButtonConfigureItems
            __parser.AddParsedSubObject(__ctrl1)
            Dim __ctrl2 As TCAdmin.SDK.Web.UI.DialogLinkButton = Me.__BuildControlDialogLinkButtonConfigureDefaultItems
            __parser.AddParsedSubObject(__ctrl2)
            Dim __ctrl3 As TCAdmin.SDK.Web.UI.HiddenField = Me.__BuildControlHiddenFieldCustomItems
            __parser.AddParsedSubObject(__ctrl3)
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    </tr>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)))
            Return __ctrl
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControlLabelFileSystemFilterType() As TCAdmin.SDK.Web.UI.Label
            Dim __ctrl As TCAdmin.SDK.Web.UI.Label
            __ctrl = New TCAdmin.SDK.Web.UI.Label()
            Me.LabelFileSystemFilterType = __ctrl
            __ctrl.SkinID = "Label"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "LabelFileSystemFilterType"
            __ctrl.EnableViewState = false
            __ctrl.Text = "Filter Type:"
            Return __ctrl
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControlDropDownListFileSystemFilterType() As TCAdmin.SDK.Web.UI.DropDownList
            Dim __ctrl As TCAdmin.SDK.Web.UI.DropDownList
            __ctrl = New TCAdmin.SDK.Web.UI.DropDownList()
            Me.DropDownListFileSystemFilterType = __ctrl
            __ctrl.SkinID = "DropDownList"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "DropDownListFileSystemFilterType"
            __ctrl.EnumAssembly = "TCAdmin.SDK.Web"
            ' Fills from ItemFileSystemSourceType. Unlike the Source list it has no AutoPostBack,
            ' so a change reaches the server only with the next submit.
            __ctrl.EnumType = "TCAdmin.SDK.Web.Resources.DynamicForms.ItemFileSystemSourceType"
            __ctrl.ToolTip = "Specify if list will show files or directories."
            Return __ctrl
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControlLabelFilter() As TCAdmin.SDK.Web.UI.Label
            Dim __ctrl As TCAdmin.SDK.Web.UI.Label
            __ctrl = New TCAdmin.SDK.Web.UI.Label()
            Me.LabelFilter = __ctrl
            __ctrl.SkinID = "Label"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "LabelFilter"
            __ctrl.EnableViewState = false
            __ctrl.Text = "Filter:"
            Return __ctrl
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControlTextBoxFilter() As TCAdmin.SDK.Web.UI.TextBox
            Dim __ctrl As TCAdmin.SDK.Web.UI.TextBox
            __ctrl = New TCAdmin.SDK.Web.UI.TextBox()
            Me.TextBoxFilter = __ctrl
            __ctrl.SkinID = "TextBox"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "TextBoxFilter"
            ' Per this tooltip, '*.pk3;files\*.bsp;' names two patterns split on ';', and the
            ' second one is taken relative to the root folder.
            __ctrl.ToolTip = "Specify the filter used when searching for files or directories. You can include m"& _ 
                "ore than one filter by separating with ';'. Wildcards are allowed. If the filter"& _ 
                " includes a subdirectory it should be relative to the root folder.<br>File search"& _ 
                " example: *.pk3;files\*.bsp;<br>Directory search example: System*;folders\*;"
            Return __ctrl
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControlLabelExcludeFilter() As TCAdmin.SDK.Web.UI.Label
            Dim __ctrl As TCAdmin.SDK.Web.UI.Label
            __ctrl = New TCAdmin.SDK.Web.UI.Label()
            Me.LabelExcludeFilter = __ctrl
            __ctrl.SkinID = "Label"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "LabelExcludeFilter"
            __ctrl.EnableViewState = false
            __ctrl.Text = "Exclude Filter:"
            Return __ctrl
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControlTextBoxExcludeFilter() As TCAdmin.SDK.Web.UI.TextBox
            Dim __ctrl As TCAdmin.SDK.Web.UI.TextBox
            __ctrl = New TCAdmin.SDK.Web.UI.TextBox()
            Me.TextBoxExcludeFilter = __ctrl
            __ctrl.SkinID = "TextBox"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "TextBoxExcludeFilter"
            ' Uses the same ';' pattern syntax as the include filter. Per the tooltip, it removes
            ' matches from the results the include filter found.
            __ctrl.ToolTip = "Specify the values that will be excluded from the results above. You can include m"& _ 
                "ore than one filter by separating with ';'. Wildcards are allowed. If the filter"& _ 
                " includes a subdirectory it should be relative to the root folder.<br>File search"& _ 
                " example: *.pk3;files\*.bsp;<br>Directory search example: System*;folders\*;"
            Return __ctrl
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControlCheckBoxIncludeSubDirectories() As TCAdmin.SDK.Web.UI.CheckBox
            Dim __ctrl As TCAdmin.SDK.Web.UI.CheckBox
            __ctrl = New TCAdmin.SDK.Web.UI.CheckBox()
            Me.CheckBoxIncludeSubDirectories = __ctrl
            __ctrl.SkinID = "CheckBox"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "CheckBoxIncludeSubDirectories"
            __ctrl.Text = "Include subdirectories"
            __ctrl.ToolTip = "Specify if subdirectories will also be included in the search."
            Return __ctrl
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControlLabelItemValue() As TCAdmin.SDK.Web.UI.Label
            Dim __ctrl As TCAdmin.SDK.Web.UI.Label
            __ctrl = New TCAdmin.SDK.Web.UI.Label()
            Me.LabelItemValue = __ctrl
            __ctrl.SkinID = "Label"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "LabelItemValue"
            __ctrl.EnableViewState = false
            __ctrl.Text = "Item Value:"
            Return __ctrl
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControlDropDownListItemValue() As TCAdmin.SDK.Web.UI.DropDownList
            Dim __ctrl As TCAdmin.SDK.Web.UI.DropDownList
            __ctrl = New TCAdmin.SDK.Web.UI.DropDownList()
            Me.DropDownListItemValue = __ctrl
            __ctrl.SkinID = "DropDownList"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "DropDownListItemValue"
            __ctrl.EnumAssembly = "TCAdmin.SDK.Web"
            ' Item value and item display, built below, both fill from ItemFileSourceFormat. They
            ' offer the same choices, and each can be set independently.
            __ctrl.EnumType = "TCAdmin.SDK.Web.Resources.DynamicForms.ItemFileSourceFormat"
            __ctrl.ToolTip = "Specify how the files will be formatted when used as the item value."
            Return __ctrl
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControlLabelItemDisplay() As TCAdmin.SDK.Web.UI.Label
            Dim __ctrl As TCAdmin.SDK.Web.UI.Label
            __ctrl = New TCAdmin.SDK.Web.UI.Label()
            Me.LabelItemDisplay = __ctrl
            __ctrl.SkinID = "Label"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "LabelItemDisplay"
            __ctrl.EnableViewState = false
            __ctrl.Text = "Item Display:"
            Return __ctrl
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControlDropDownListItemDisplay() As TCAdmin.SDK.Web.UI.DropDownList
            Dim __ctrl As TCAdmin.SDK.Web.UI.DropDownList
            __ctrl = New TCAdmin.SDK.Web.UI.DropDownList()
            Me.DropDownListItemDisplay = __ctrl
            __ctrl.SkinID = "DropDownList"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "DropDownListItemDisplay"
            __ctrl.EnumAssembly = "TCAdmin.SDK.Web"
            __ctrl.EnumType = "TCAdmin.SDK.Web.Resources.DynamicForms.ItemFileSourceFormat"
            __ctrl.ToolTip = "Specify how the files will be formatted when used as the item display."
            Return __ctrl
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControlLabel1() As TCAdmin.SDK.Web.UI.Label
            Dim __ctrl As TCAdmin.SDK.Web.UI.Label
            __ctrl = New TCAdmin.SDK.Web.UI.Label()
            ' Despite its generic ID, Label1 is the caption for the value-format box.
            Me.Label1 = __ctrl
            __ctrl.SkinID = "Label"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "Label1"
            __ctrl.EnableViewState = false
            __ctrl.Text = "Value Format:"
            Return __ctrl
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControlTextBoxValueFormat() As TCAdmin.SDK.Web.UI.TextBox
            Dim __ctrl As TCAdmin.SDK.Web.UI.TextBox
            __ctrl = New TCAdmin.SDK.Web.UI.TextBox()
            Me.TextBoxValueFormat = __ctrl
            __ctrl.SkinID = "TextBox"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "TextBoxValueFormat"
            __ctrl.ToolTip = "Specify additional formatting that will be applied to the selected value. Availabl"& _ 
                "e variables:<br/><b>$[Value]</b>: The selected item's value.<br/><b>$[ItemIndex]<"& _ 
                "/b>: A number specifying the selected item's order in the list. This is only ava"& _ 
                "ilable in multiple selection and sortable lists."
            ' The default is just the $[Value] placeholder, so unless the user edits it the
            ' selected value is used with no extra text around it.
            __ctrl.Text = "$[Value]"
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' Builds child 5, seven table rows in one placeholder: filter type, filter, exclude
        ''' filter, the subdirectory check box, item value, item display and value format. Each
        ''' literal closes the previous row and opens the next, so the markup stays balanced only
        ''' while literals and controls keep their alternating order.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControlPlaceHolderFileSystem() As System.Web.UI.WebControls.PlaceHolder
            Dim __ctrl As System.Web.UI.WebControls.PlaceHolder
            __ctrl = New System.Web.UI.WebControls.PlaceHolder()
            Me.PlaceHolderFileSystem = __ctrl
            __ctrl.ID = "PlaceHolderFileSystem"
            Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl,System.Web.UI.IParserAccessor)
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    <tr>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        <td class=""FieldName"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            "))
            Dim __ctrl1 As TCAdmin.SDK.Web.UI.Label = Me.__BuildControlLabelFileSystemFilterType
            __parser.AddParsedSubObject(__ctrl1)
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("</td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        <td class=""FieldValue"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            "))
            Dim __ctrl2 As TCAdmin.SDK.Web.UI.DropDownList = Me.__BuildControlDropDownListFileSystemFilterType
            __parser.AddParsedSubObject(__ctrl2)
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("</td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    </tr>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    <tr>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        <td class=""FieldName"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            "))
            Dim __ctrl3 As TCAdmin.SDK.Web.UI.Label = Me.__BuildControlLabelFilter
            __parser.AddParsedSubObject(__ctrl3)
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("</td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        <td class=""FieldValue"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            "))
            Dim __ctrl4 As TCAdmin.SDK.Web.UI.TextBox = Me.__BuildControlTextBoxFilter
            __parser.AddParsedSubObject(__ctrl4)
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("</td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    </tr>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    <tr>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        <td class=""FieldName"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            "))
            Dim __ctrl5 As TCAdmin.SDK.Web.UI.Label = Me.__BuildControlLabelExcludeFilter
            __parser.AddParsedSubObject(__ctrl5)
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("</td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        <td class=""FieldValue"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            "))
            Dim __ctrl6 As TCAdmin.SDK.Web.UI.TextBox = Me.__BuildControlTextBoxExcludeFilter
            __parser.AddParsedSubObject(__ctrl6)
            ' This row's FieldName cell is left empty because the check box carries its own
            ' caption text.
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("</td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    </tr>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    <tr>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        <td class=""FieldName"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        <td class=""FieldValue"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            "))
            Dim __ctrl7 As TCAdmin.SDK.Web.UI.CheckBox = Me.__BuildControlCheckBoxIncludeSubDirectories
            __parser.AddParsedSubObject(__ctrl7)
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("</td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    </tr>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    <tr>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        <td class=""FieldName"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            "))
            Dim __ctrl8 As TCAdmin.SDK.Web.UI.Label = Me.__BuildControlLabelItemValue
            __parser.AddParsedSubObject(__ctrl8)
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("</td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        <td class=""FieldValue"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            "))
            Dim __ctrl9 As TCAdmin.SDK.Web.UI.DropDownList = Me.__BuildControlDropDownListItemValue
            __parser.AddParsedSubObject(__ctrl9)
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("</td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    </tr>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    <tr>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        <td class=""FieldName"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            "))
            Dim __ctrl10 As TCAdmin.SDK.Web.UI.Label = Me.__BuildControlLabelItemDisplay
            __parser.AddParsedSubObject(__ctrl10)
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("</td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        <td class=""FieldValue"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            "))
            Dim __ctrl11 As TCAdmin.SDK.Web.UI.DropDownList = Me.__BuildControlDropDownListItemDisplay
            __parser.AddParsedSubObject(__ctrl11)
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("</td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    </tr>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    <tr>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        <td class=""FieldName"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            "))
            Dim __ctrl12 As TCAdmin.SDK.Web.UI.Label = Me.__BuildControlLabel1
            __parser.AddParsedSubObject(__ctrl12)
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("</td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        <td class=""FieldValue"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            "))
            Dim __ctrl13 As TCAdmin.SDK.Web.UI.TextBox = Me.__BuildControlTextBoxValueFormat
            __parser.AddParsedSubObject(__ctrl13)
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("</td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    </tr>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)))
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' Builds child 6, a script block whose content __RenderRadScriptBlock1 writes during
        ''' rendering, so the client IDs it embeds are read at that point rather than at build time.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControlRadScriptBlock1() As Telerik.Web.UI.RadScriptBlock
            Dim __ctrl As Telerik.Web.UI.RadScriptBlock
            __ctrl = New Telerik.Web.UI.RadScriptBlock()
            Me.RadScriptBlock1 = __ctrl
            __ctrl.ID = "RadScriptBlock1"
            __ctrl.SetRenderMethodDelegate(New System.Web.UI.RenderMethod(AddressOf Me.__RenderRadScriptBlock1))
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' Writes the ConfigureItems function. Its url is ItemBuilder.aspx resolved from the
        ''' application root, followed by ?items= and the hidden field's ClientID. For example, a
        ''' ClientID of X in an application at /app gives
        ''' /app/Interface/Base/UserControls/DynamicForms/FormBuilder/Common/ItemBuilder.aspx?items=X.
        ''' </summary>
        Private Sub __RenderRadScriptBlock1(ByVal __w As System.Web.UI.HtmlTextWriter, ByVal parameterContainer As System.Web.UI.Control)
            __w.Write("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "<script type=""text/javascript"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "function ConfigureItems(){" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    url = '")
            __w.Write(Me.ResolveUrl("~/Interface/Base/UserControls/DynamicForms/FormBuilder/Common/ItemBuilder.aspx"))
            __w.Write("?items=")
            ' ClientID is read here at render time, after the control sits in its final naming
            ' container, so it matches the id written out for the hidden field.
            __w.Write(CType(Me.HiddenFieldCustomItems,System.Web.UI.Control).ClientID)
            __w.Write("';" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    returnval = '")
            ' returnval is the configure button's ClientID with ReturnValue appended. uniqueid is
            ' the same button's UniqueID, the server-side name ASP.NET uses to route postbacks to
            ' it.
            __w.Write(CType(Me.DialogLinkButtonConfigureItems,System.Web.UI.Control).ClientID)
            __w.Write("ReturnValue';" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    uniqueid = '")
            __w.Write(CType(Me.DialogLinkButtonConfigureItems,System.Web.UI.Control).UniqueID)
            __w.Write("';" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    ")
            ' AndAlso short-circuits, so the RadAjaxControl cast and the EnableAJAX read happen
            ' only when a default AJAX manager exists. If there is none, or AJAX is disabled on
            ' it, the script sets ajaxman to null.
            If ((Not (CType(Me,TCAdmin.SDK.Web.UI.UserControl).TCAdminPage.DefaultAjaxManager) Is Nothing)  _
                        AndAlso CType(CType(Me,TCAdmin.SDK.Web.UI.UserControl).TCAdminPage.DefaultAjaxManager,Telerik.Web.UI.RadAjaxControl).EnableAJAX) Then
                __w.Write("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    ajaxman = '")
                __w.Write(CType(CType(Me,TCAdmin.SDK.Web.UI.UserControl).TCAdminPage.DefaultAjaxManager,System.Web.UI.Control).ClientID)
                __w.Write("';" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    ")
            Else
                __w.Write("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    ajaxman = null;" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    ")
            End If
            ' Opens a dialog named GridSettings with url, returnval, uniqueid and ajaxman, then a
            ' null argument, then 800 and 350 as the last two arguments.
            __w.Write("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    OpenDialogWithCustomSize('GridSettings', url, returnval, uniqueid, ajaxman, n"& _ 
                    "ull, 800, 350);" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "}" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "</script>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        End Sub
        
        ''' <summary>
        ''' Adds the seven top-level children in the order 0 through 6 that __Render__control1
        ''' indexes into. Inserting or reordering a child here without updating those indexes would
        ''' render the wrong control in each slot.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControlTree(ByVal __ctrl As interface_base_usercontrols_dynamicforms_formbuilder_common_itemsource_ascx)
            Dim __ctrl1 As Telerik.Web.UI.RadAjaxManagerProxy = Me.__BuildControlRadAjaxManagerProxy1
            Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl,System.Web.UI.IParserAccessor)
            __parser.AddParsedSubObject(__ctrl1)
            Dim __ctrl2 As System.Web.UI.WebControls.PlaceHolder = Me.__BuildControlPlaceHolderIndex
            __parser.AddParsedSubObject(__ctrl2)
            Dim __ctrl3 As TCAdmin.SDK.Web.UI.Label = Me.__BuildControlLabelSource
            __parser.AddParsedSubObject(__ctrl3)
            Dim __ctrl4 As TCAdmin.SDK.Web.UI.DropDownList = Me.__BuildControlDropDownListSource
            __parser.AddParsedSubObject(__ctrl4)
            Dim __ctrl5 As System.Web.UI.WebControls.PlaceHolder = Me.__BuildControlPlaceHolderCustomList
            __parser.AddParsedSubObject(__ctrl5)
            Dim __ctrl6 As System.Web.UI.WebControls.PlaceHolder = Me.__BuildControlPlaceHolderFileSystem
            __parser.AddParsedSubObject(__ctrl6)
            Dim __ctrl7 As Telerik.Web.UI.RadScriptBlock = Me.__BuildControlRadScriptBlock1
            __parser.AddParsedSubObject(__ctrl7)
            ' With the delegate in place, the markup between children comes only from
            ' __Render__control1. Adding a control to Controls alone will not make it render.
            __ctrl.SetRenderMethodDelegate(New System.Web.UI.RenderMethod(AddressOf Me.__Render__control1))
        End Sub
        
        ''' <summary>
        ''' Renders the children by position: the proxy, the start-index placeholder, the Source
        ''' label and list wrapped in a row written here, the custom-list placeholder, the
        ''' file-system placeholder, and finally the script block.
        ''' </summary>
        Private Sub __Render__control1(ByVal __w As System.Web.UI.HtmlTextWriter, ByVal parameterContainer As System.Web.UI.Control)
            parameterContainer.Controls(0).RenderControl(__w)
            __w.Write("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
            ' The table element is written only in design mode. At run time the rows are written
            ' without an enclosing table of their own.
            If Me.DesignMode Then
                __w.Write("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "<table  cellspacing=""0"" cellpadding=""0"" border=""0"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
            End If
            parameterContainer.Controls(1).RenderControl(__w)
            __w.Write("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    <tr>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        <td class=""FieldName"">")
            parameterContainer.Controls(2).RenderControl(__w)
            __w.Write("</td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        <td class=""FieldValue"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            ")
            parameterContainer.Controls(3).RenderControl(__w)
            __w.Write("</td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    </tr>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
            parameterContainer.Controls(4).RenderControl(__w)
            __w.Write("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
            parameterContainer.Controls(5).RenderControl(__w)
            __w.Write("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
            If Me.DesignMode Then
                __w.Write("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "</table>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
            End If
            ' The script block is rendered after the design-mode closing table, so its script
            ' element never falls inside that table markup.
            parameterContainer.Controls(6).RenderControl(__w)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub FrameworkInitialize()
            MyBase.FrameworkInitialize
            Me.__BuildControlTree(Me)
        End Sub
        
        ''' <summary>
        ''' Shared across all instances in the application domain, and set to True by the first
        ''' constructor call.
        ''' </summary>
        Private Shared __initialized As Boolean
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            ' Gives the control its app-relative path. ASP.NET derives TemplateSourceDirectory
            ' from this path when resolving URLs that are relative to the control.
            Me.AppRelativeVirtualPath = "~/Interface/Base/UserControls/DynamicForms/FormBuilder/Common/ItemSource.ascx"
            If Not interface_base_usercontrols_dynamicforms_formbuilder_common_itemsource_ascx.__initialized Then
                interface_base_usercontrols_dynamicforms_formbuilder_common_itemsource_ascx.__initialized = true
            End If
        End Sub
    End Class
End Namespace
