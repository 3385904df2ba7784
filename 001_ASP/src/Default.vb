' Supplies the Default page theme as compiled code rather than .skin files. Each named skin is a
' small builder function: it casts the incoming control to one concrete type, sets appearance
' properties such as CssClass, ImageUrl, size, numeric limits or a Telerik skin name, and returns
' the same control. The constructor pairs every builder with a Shared key made from a control type
' and a SkinID, stores the pairs in one dictionary, and fixes the list of theme style sheets.
' ASP.NET reads all of this through the overridden ControlSkins, LinkedStyleSheets and
' AppRelativeTemplateSourceDirectory properties, so a control is styled only when its type and
' SkinID match a registered key.
Imports System.Web.UI
Imports System.Web.UI.WebControls

Namespace ASP

    ''' <summary>
    ''' Inherits PageTheme so the framework can treat it as a theme. All of its state is built in
    ''' the constructor and afterwards only read through the three overridden properties, so adding
    ''' a skin means adding a key field, a constructor entry and a builder function, all three
    ''' naming the same control type.
    ''' </summary>
    Public Class [Default]
        Inherits PageTheme

        ''' <summary>
        ''' Maps each skin key to a ControlSkin. It belongs to the instance, is filled once in the
        ''' constructor with 94 entries, and is handed out unchanged by ControlSkins.
        ''' </summary>
        Private __controlSkins As System.Collections.Specialized.HybridDictionary
        ''' <summary>
        ''' App-relative style sheet paths for the theme, kept in the order written in the
        ''' constructor and returned by LinkedStyleSheets in that same order.
        ''' </summary>
        Private __linkedStyleSheets As String()
        Private Shared __initialized As Boolean

        ' Buttons
        Private Shared CheckBoxSkinKey As Object = PageTheme.CreateSkinKey(GetType(TCAdmin.SDK.Web.UI.CheckBox), "CheckBox")
        ''' <summary>
        ''' Each key joins a control type with a SkinID string through CreateSkinKey. Because the
        ''' fields are Shared, the key objects are created once, before any constructor runs, and
        ''' every theme instance uses the same ones. A page selects a skin by setting SkinID on a
        ''' control of the matching type, for example SkinID="RadioButton" on a TCAdmin RadioButton.
        ''' </summary>
        Private Shared RadioButtonSkinKey As Object = PageTheme.CreateSkinKey(GetType(TCAdmin.SDK.Web.UI.RadioButton), "RadioButton")
        ''' <summary>
        ''' The Button keys differ only by SkinID. A Button with no SkinID, or with a SkinID not in
        ''' this list, matches none of them and gets no style from this theme; a page has to name
        ''' NormalButton, CancelButton and so on.
        ''' </summary>
        Private Shared NormalButtonSkinKey As Object = PageTheme.CreateSkinKey(GetType(TCAdmin.SDK.Web.UI.Button), "NormalButton")
        Private Shared CancelButtonSkinKey As Object = PageTheme.CreateSkinKey(GetType(TCAdmin.SDK.Web.UI.Button), "CancelButton")
        Private Shared DeleteButtonSkinKey As Object = PageTheme.CreateSkinKey(GetType(TCAdmin.SDK.Web.UI.Button), "DeleteButton")
        Private Shared SaveButtonSkinKey As Object = PageTheme.CreateSkinKey(GetType(TCAdmin.SDK.Web.UI.Button), "SaveButton")
        Private Shared OKButtonSkinKey As Object = PageTheme.CreateSkinKey(GetType(TCAdmin.SDK.Web.UI.Button), "OKButton")
        Private Shared UploadButtonSkinKey As Object = PageTheme.CreateSkinKey(GetType(TCAdmin.SDK.Web.UI.Button), "UploadButton")
        ' ToolBar
        Private Shared TabToolBarDeleteButtonSkinKey As Object = PageTheme.CreateSkinKey(GetType(Telerik.Web.UI.RadToolBarButton), "TabToolBarDeleteButton")
        ''' <summary>
        ''' All toolbar keys use the RadToolBarButton type and are told apart only by SkinID. Each
        ''' one leads to a builder that sets nothing but an icon URL.
        ''' </summary>
        Private Shared TabToolBarCompressButtonSkinKey As Object = PageTheme.CreateSkinKey(GetType(Telerik.Web.UI.RadToolBarButton), "TabToolBarCompressButton")
        Private Shared TabToolBarSaveButtonSkinKey As Object = PageTheme.CreateSkinKey(GetType(Telerik.Web.UI.RadToolBarButton), "TabToolBarSaveButton")
        Private Shared TabToolBarNewButtonSkinKey As Object = PageTheme.CreateSkinKey(GetType(Telerik.Web.UI.RadToolBarButton), "TabToolBarNewButton")
        Private Shared TabToolBarRefreshButtonSkinKey As Object = PageTheme.CreateSkinKey(GetType(Telerik.Web.UI.RadToolBarButton), "TabToolBarRefreshButton")
        Private Shared TabToolBarInfoButtonSkinKey As Object = PageTheme.CreateSkinKey(GetType(Telerik.Web.UI.RadToolBarButton), "TabToolBarInfoButton")
        Private Shared TabToolBarOKButtonSkinKey As Object = PageTheme.CreateSkinKey(GetType(Telerik.Web.UI.RadToolBarButton), "TabToolBarOKButton")
        Private Shared TabToolBarDownloadButtonSkinKey As Object = PageTheme.CreateSkinKey(GetType(Telerik.Web.UI.RadToolBarButton), "TabToolBarDownloadButton")
        Private Shared TabToolBarLinkButtonSkinKey As Object = PageTheme.CreateSkinKey(GetType(Telerik.Web.UI.RadToolBarButton), "TabToolBarLinkButton")
        Private Shared TabToolBarUploadButtonSkinKey As Object = PageTheme.CreateSkinKey(GetType(Telerik.Web.UI.RadToolBarButton), "TabToolBarUploadButton")
        Private Shared TabToolBarCancelButtonSkinKey As Object = PageTheme.CreateSkinKey(GetType(Telerik.Web.UI.RadToolBarButton), "TabToolBarCancelButton")
        Private Shared TabToolBarNewFolderButtonSkinKey As Object = PageTheme.CreateSkinKey(GetType(Telerik.Web.UI.RadToolBarButton), "TabToolBarNewFolderButton")
        Private Shared TabToolBarCopyButtonSkinKey As Object = PageTheme.CreateSkinKey(GetType(Telerik.Web.UI.RadToolBarButton), "TabToolBarCopyButton")
        Private Shared TabToolBarConsoleButtonSkinKey As Object = PageTheme.CreateSkinKey(GetType(Telerik.Web.UI.RadToolBarButton), "TabToolBarConsoleButton")
        ''' <summary>
        ''' Reuses the SkinID TabToolBarCancelButton but with the ToolBarCancelButton type, which
        ''' makes it a separate key from TabToolBarCancelButtonSkinKey. The builder that runs
        ''' depends on the control's type, and both builders set the same ToolBarCancel.png icon.
        ''' </summary>
        Private Shared ToolBarCancelButtonSkinKey As Object = PageTheme.CreateSkinKey(GetType(TCAdmin.SDK.Web.UI.ToolBarCancelButton), "TabToolBarCancelButton")
        ' Container
        Private Shared PanelSkinKey As Object = PageTheme.CreateSkinKey(GetType(TCAdmin.SDK.Web.UI.Panel), "Panel")
        ''' <summary>
        ''' Panel has three skins on one type. Panel sets only a class, while TableHeaderPanel and
        ''' TableFooterPanel also stretch the panel to the full width of its container.
        ''' </summary>
        Private Shared TableHeaderPanelSkinKey As Object = PageTheme.CreateSkinKey(GetType(TCAdmin.SDK.Web.UI.Panel), "TableHeaderPanel")
        Private Shared TableFooterPanelSkinKey As Object = PageTheme.CreateSkinKey(GetType(TCAdmin.SDK.Web.UI.Panel), "TableFooterPanel")
        ' DynamicForm
        Private Shared NumericTextBoxSkinKey As Object = PageTheme.CreateSkinKey(GetType(TCAdmin.SDK.Web.UI.NumericTextBox), "NumericTextBox")
        ''' <summary>
        ''' The NumericTextBox keys share one type and differ in the range, length and display
        ''' limits their builders set, so the SkinID alone decides which numeric range a field
        ''' accepts.
        ''' </summary>
        Private Shared NumericTextBoxUIntSkinKey As Object = PageTheme.CreateSkinKey(GetType(TCAdmin.SDK.Web.UI.NumericTextBox), "NumericTextBoxUInt")
        Private Shared NumericTextBoxIntSkinKey As Object = PageTheme.CreateSkinKey(GetType(TCAdmin.SDK.Web.UI.NumericTextBox), "NumericTextBoxInt")
        Private Shared NumericTextBoxMaxIntSkinKey As Object = PageTheme.CreateSkinKey(GetType(TCAdmin.SDK.Web.UI.NumericTextBox), "NumericTextBoxMaxInt")
        Private Shared NumericTextBoxULongSkinKey As Object = PageTheme.CreateSkinKey(GetType(TCAdmin.SDK.Web.UI.NumericTextBox), "NumericTextBoxULong")
        Private Shared NumericTextBoxBufferSkinKey As Object = PageTheme.CreateSkinKey(GetType(TCAdmin.SDK.Web.UI.NumericTextBox), "NumericTextBoxBuffer")
        Private Shared MaskedTextBoxSkinKey As Object = PageTheme.CreateSkinKey(GetType(TCAdmin.SDK.Web.UI.MaskedTextBox), "MaskedTextBox")
        ' Label
        Private Shared LabelSkinKey As Object = PageTheme.CreateSkinKey(GetType(TCAdmin.SDK.Web.UI.Label), "Label")
        Private Shared LabelSliderSkinKey As Object = PageTheme.CreateSkinKey(GetType(TCAdmin.SDK.Web.UI.Label), "LabelSlider")
        Private Shared LabelSliderNameSkinKey As Object = PageTheme.CreateSkinKey(GetType(TCAdmin.SDK.Web.UI.Label), "LabelSliderName")
        Private Shared IconHeaderLabelSkinKey As Object = PageTheme.CreateSkinKey(GetType(TCAdmin.SDK.Web.UI.Label), "IconHeaderLabel")
        Private Shared MessageLabelSkinKey As Object = PageTheme.CreateSkinKey(GetType(TCAdmin.SDK.Web.UI.Label), "MessageLabel")
        Private Shared ErrorLabelSkinKey As Object = PageTheme.CreateSkinKey(GetType(TCAdmin.SDK.Web.UI.Label), "ErrorLabel")
        Private Shared WarningLabelSkinKey As Object = PageTheme.CreateSkinKey(GetType(TCAdmin.SDK.Web.UI.Label), "WarningLabel")
        Private Shared TableHeaderLabelSkinKey As Object = PageTheme.CreateSkinKey(GetType(TCAdmin.SDK.Web.UI.Label), "TableHeaderLabel")
        ''' <summary>
        ''' Listed under the Label heading but keyed on the AjaxPanel type. The heading has no
        ''' effect on lookup; only the type and SkinID in the key count.
        ''' </summary>
        Private Shared AjaxPanelSkinKey As Object = PageTheme.CreateSkinKey(GetType(TCAdmin.SDK.Web.UI.AjaxPanel), "AjaxPanel")
        ' HyperLink
        Private Shared HyperLinkSkinKey As Object = PageTheme.CreateSkinKey(GetType(TCAdmin.SDK.Web.UI.HyperLink), "HyperLink")
        Private Shared HyperLinkCommandSkinKey As Object = PageTheme.CreateSkinKey(GetType(TCAdmin.SDK.Web.UI.HyperLink), "HyperLinkCommand")
        Private Shared LinkButtonSkinKey As Object = PageTheme.CreateSkinKey(GetType(TCAdmin.SDK.Web.UI.LinkButton), "LinkButton")
        ''' <summary>
        ''' DialogLinkButton gets its own key because lookup uses the control's type. Its builder
        ''' gives it the same CSS class that LinkButton and HyperLinkCommand use.
        ''' </summary>
        Private Shared DialogLinkButtonSkinKey As Object = PageTheme.CreateSkinKey(GetType(TCAdmin.SDK.Web.UI.DialogLinkButton), "DialogLinkButton")
        ' TextBox
        Private Shared TextBoxSkinKey As Object = PageTheme.CreateSkinKey(GetType(TCAdmin.SDK.Web.UI.TextBox), "TextBox")
        Private Shared TextAreaSkinKey As Object = PageTheme.CreateSkinKey(GetType(TCAdmin.SDK.Web.UI.TextBox), "TextArea")
        Private Shared TextAreaWrapSkinKey As Object = PageTheme.CreateSkinKey(GetType(TCAdmin.SDK.Web.UI.TextBox), "TextAreaWrap")
        Private Shared TextAreaLargeScriptSkinKey As Object = PageTheme.CreateSkinKey(GetType(TCAdmin.SDK.Web.UI.TextBox), "TextAreaLargeScript")
        Private Shared TextAreaLargeTextSkinKey As Object = PageTheme.CreateSkinKey(GetType(TCAdmin.SDK.Web.UI.TextBox), "TextAreaLargeText")
        ' ImageButton
        Private Shared FileManRenameSkinKey As Object = PageTheme.CreateSkinKey(GetType(TCAdmin.SDK.Web.UI.ImageButton), "FileManRename")
        Private Shared FileManEditSkinKey As Object = PageTheme.CreateSkinKey(GetType(TCAdmin.SDK.Web.UI.ImageButton), "FileManEdit")
        Private Shared FileManDownloadSkinKey As Object = PageTheme.CreateSkinKey(GetType(TCAdmin.SDK.Web.UI.ImageButton), "FileManDownload")
        Private Shared FileManExtractSkinKey As Object = PageTheme.CreateSkinKey(GetType(TCAdmin.SDK.Web.UI.ImageButton), "FileManExtract")
        Private Shared FileManFavSkinKey As Object = PageTheme.CreateSkinKey(GetType(TCAdmin.SDK.Web.UI.ImageButton), "FileManFav")
        Private Shared FileManNotFavSkinKey As Object = PageTheme.CreateSkinKey(GetType(TCAdmin.SDK.Web.UI.ImageButton), "FileManNotFav")
        Private Shared DockConfigSkinKey As Object = PageTheme.CreateSkinKey(GetType(TCAdmin.SDK.Web.UI.ImageButton), "DockConfig")
        ''' <summary>
        ''' These two keys use the Image type while the surrounding keys use ImageButton. An
        ''' ImageButton with SkinID GridImageUpdate or GridImageCancel would therefore match nothing
        ''' here.
        ''' </summary>
        Private Shared GridImageUpdateSkinKey As Object = PageTheme.CreateSkinKey(GetType(TCAdmin.SDK.Web.UI.Image), "GridImageUpdate")
        Private Shared GridImageCancelSkinKey As Object = PageTheme.CreateSkinKey(GetType(TCAdmin.SDK.Web.UI.Image), "GridImageCancel")
        Private Shared GridExportExcelSkinKey As Object = PageTheme.CreateSkinKey(GetType(TCAdmin.SDK.Web.UI.ImageButton), "GridExportExcel")
        Private Shared GridExportWordSkinKey As Object = PageTheme.CreateSkinKey(GetType(TCAdmin.SDK.Web.UI.ImageButton), "GridExportWord")
        Private Shared GridExportTextSkinKey As Object = PageTheme.CreateSkinKey(GetType(TCAdmin.SDK.Web.UI.ImageButton), "GridExportText")
        Private Shared GridExportPDFSkinKey As Object = PageTheme.CreateSkinKey(GetType(TCAdmin.SDK.Web.UI.ImageButton), "GridExportPDF")
        Private Shared ImageStartSkinKey As Object = PageTheme.CreateSkinKey(GetType(TCAdmin.SDK.Web.UI.Image), "ImageStart")
        Private Shared ImageRestartSkinKey As Object = PageTheme.CreateSkinKey(GetType(TCAdmin.SDK.Web.UI.Image), "ImageRestart")
        Private Shared ImageStopSkinKey As Object = PageTheme.CreateSkinKey(GetType(TCAdmin.SDK.Web.UI.Image), "ImageStop")
        Private Shared ImageManageSkinKey As Object = PageTheme.CreateSkinKey(GetType(TCAdmin.SDK.Web.UI.Image), "ImageManage")
        ''' <summary>
        ''' Same SkinID FileManFav as FileManFavSkinKey, but on the Image type. An ImageButton and
        ''' an Image that both carry SkinID FileManFav get Favorite.png through two different
        ''' builders.
        ''' </summary>
        Private Shared FileManFavImageSkinKey As Object = PageTheme.CreateSkinKey(GetType(TCAdmin.SDK.Web.UI.Image), "FileManFav")
        ' TabPage
        Private Shared TableTabPageSkinKey As Object = PageTheme.CreateSkinKey(GetType(TCAdmin.SDK.Web.UI.TabPage), "TableTabPage")
        ''' <summary>
        ''' TableTabPageMaxSize is a separate key but its builder assigns the same class as
        ''' TableTabPage, so the two SkinIDs render alike as written.
        ''' </summary>
        Private Shared TableTabPageMaxSizeSkinKey As Object = PageTheme.CreateSkinKey(GetType(TCAdmin.SDK.Web.UI.TabPage), "TableTabPageMaxSize")
        ' Message
        Private Shared MessageSkinKey As Object = PageTheme.CreateSkinKey(GetType(TCAdmin.SDK.Web.UI.Message), "Message")
        Private Shared GridMessageSkinKey As Object = PageTheme.CreateSkinKey(GetType(TCAdmin.SDK.Web.UI.Message), "GridMessage")
        ''' <summary>
        ''' The three loading-image keys share the Image type; their builders all point at
        ''' Loading.gif and differ only in whether a position offset is added.
        ''' </summary>
        Private Shared DefaultLoadingImageSkinKey As Object = PageTheme.CreateSkinKey(GetType(TCAdmin.SDK.Web.UI.Image), "DefaultLoadingImage")
        Private Shared MonitorRestartingImageSkinKey As Object = PageTheme.CreateSkinKey(GetType(TCAdmin.SDK.Web.UI.Image), "MonitorRestartingImage")
        Private Shared GridLoadingImageSkinKey As Object = PageTheme.CreateSkinKey(GetType(TCAdmin.SDK.Web.UI.Image), "GridLoadingImage")
        Private Shared CodeEditorSkinKey As Object = PageTheme.CreateSkinKey(GetType(TCAdmin.SDK.Web.UI.CodeEditor), "CodeEditor")
        ' DropDownList
        Private Shared DropDownListSkinKey As Object = PageTheme.CreateSkinKey(GetType(TCAdmin.SDK.Web.UI.DropDownList), "DropDownList")
        ''' <summary>
        ''' AdvancedDropDownList has its own type key, so the DropDownList skin never applies to it,
        ''' and the two builders set different things.
        ''' </summary>
        Private Shared AdvancedDropDownListSkinKey As Object = PageTheme.CreateSkinKey(GetType(TCAdmin.SDK.Web.UI.AdvancedDropDownList), "AdvancedDropDownList")
        ' Rad controls
        Private Shared RadMultiPageSkinKey As Object = PageTheme.CreateSkinKey(GetType(Telerik.Web.UI.RadMultiPage), "RadMultiPage")
        Private Shared DefaultLoadingPanelSkinKey As Object = PageTheme.CreateSkinKey(GetType(Telerik.Web.UI.RadAjaxLoadingPanel), "DefaultLoadingPanel")
        Private Shared RadPageViewSkinKey As Object = PageTheme.CreateSkinKey(GetType(Telerik.Web.UI.RadPageView), "RadPageView")
        Private Shared PageViewPaddedSkinKey As Object = PageTheme.CreateSkinKey(GetType(Telerik.Web.UI.RadPageView), "PageViewPadded")
        Private Shared WindowManagerSkinKey As Object = PageTheme.CreateSkinKey(GetType(Telerik.Web.UI.RadWindowManager), "WindowManager")
        Private Shared RadPanelbarSkinKey As Object = PageTheme.CreateSkinKey(GetType(Telerik.Web.UI.RadPanelBar), "RadPanelbar")
        Private Shared RadTabStripSkinKey As Object = PageTheme.CreateSkinKey(GetType(Telerik.Web.UI.RadTabStrip), "RadTabStrip")
        Private Shared RadPaneSkinKey As Object = PageTheme.CreateSkinKey(GetType(Telerik.Web.UI.RadPane), "RadPane")
        Private Shared RadSplitterSkinKey As Object = PageTheme.CreateSkinKey(GetType(Telerik.Web.UI.RadSplitter), "RadSplitter")
        ''' <summary>
        ''' The grid keys use the TCAdmin.SDK.Web.UI.RadGrid type, not the Telerik grid type, so
        ''' only controls of the TCAdmin grid class match Grid or SimpleGrid.
        ''' </summary>
        Private Shared GridSkinKey As Object = PageTheme.CreateSkinKey(GetType(TCAdmin.SDK.Web.UI.RadGrid), "Grid")
        Private Shared SimpleGridSkinKey As Object = PageTheme.CreateSkinKey(GetType(TCAdmin.SDK.Web.UI.RadGrid), "SimpleGrid")
        Private Shared RadSchedulerSkinKey As Object = PageTheme.CreateSkinKey(GetType(Telerik.Web.UI.RadScheduler), "RadScheduler")
        ''' <summary>
        ''' Both RadPanelbar and PanelBar key on RadPanelBar. They differ only in SkinID, and their
        ''' builders set different widths and skin settings.
        ''' </summary>
        Private Shared PanelBarSkinKey As Object = PageTheme.CreateSkinKey(GetType(Telerik.Web.UI.RadPanelBar), "PanelBar")
        Private Shared RadTreeViewSkinKey As Object = PageTheme.CreateSkinKey(GetType(Telerik.Web.UI.RadTreeView), "RadTreeView")
        Private Shared RadListBoxSkinKey As Object = PageTheme.CreateSkinKey(GetType(Telerik.Web.UI.RadListBox), "RadListBox")

        ''' <summary>
        ''' Builds the per-instance state each time a theme object is created. Entries go in through
        ''' the dictionary indexer, so assigning the same key twice would replace the earlier
        ''' builder without an error; every key used below is distinct, either by type or by SkinID.
        ''' </summary>
        Public Sub New()
            ' The size hint of 94 equals the number of registrations that follow. With a hint that
            ' large, HybridDictionary starts out as a hash table instead of a small list.
            __controlSkins = New System.Collections.Specialized.HybridDictionary(94)
            ' All paths are app-relative (~/), so they resolve against the application root and
            ' not against the folder of the page using the theme. Files in subfolders such as
            ' Controls/Rad and Remote are listed explicitly next to the root theme files, and a
            ' sheet added to the theme folder takes part only if its path is added here.
            Me.__linkedStyleSheets = New String() {
                "~/App_Themes/Default/Controls/Button.css",
                "~/App_Themes/Default/Controls/CheckBox.css",
                "~/App_Themes/Default/Controls/Container.css",
                "~/App_Themes/Default/Controls/DropDownList.css",
                "~/App_Themes/Default/Controls/DynamicForm.css",
                "~/App_Themes/Default/Controls/GridEdit.css",
                "~/App_Themes/Default/Controls/HyperLink.css",
                "~/App_Themes/Default/Controls/Label.css",
                "~/App_Themes/Default/Controls/Meter.css",
                "~/App_Themes/Default/Controls/Rad/BreadCrumb.css",
                "~/App_Themes/Default/Controls/Rad/ComboBox.css",
                "~/App_Themes/Default/Controls/Rad/Grid.css",
                "~/App_Themes/Default/Controls/Rad/ListBox.css",
                "~/App_Themes/Default/Controls/Rad/PageIcons.css",
                "~/App_Themes/Default/Controls/Rad/PanelBar.css",
                "~/App_Themes/Default/Controls/Rad/Scheduler.css",
                "~/App_Themes/Default/Controls/Rad/SiteMap.css",
                "~/App_Themes/Default/Controls/Rad/Splitter.css",
                "~/App_Themes/Default/Controls/Rad/TabStrip.css",
                "~/App_Themes/Default/Controls/Rad/ToolBar.css",
                "~/App_Themes/Default/Controls/Rad/TreeView.css",
                "~/App_Themes/Default/Controls/Rad/Widget.css",
                "~/App_Themes/Default/Controls/Rad/Window/Skins/Default/Window.css",
                "~/App_Themes/Default/Controls/RadioButton.css",
                "~/App_Themes/Default/Controls/Table.css",
                "~/App_Themes/Default/Controls/TextBox.css",
                "~/App_Themes/Default/Controls/TreeView.Containers.css",
                "~/App_Themes/Default/Remote/Upload.css",
                "~/App_Themes/Default/TaskScheduler.css",
                "~/App_Themes/Default/TCAdmin.css",
                "~/App_Themes/Default/Theme.css"}

            ' Each registration wraps an instance method in ControlSkinDelegate together with a
            ' control type. The type given to ControlSkin matches the type inside the key, so the
            ' delegate is only ever handed a control its CType cast accepts.
            __controlSkins(CheckBoxSkinKey) = New ControlSkin(GetType(TCAdmin.SDK.Web.UI.CheckBox), New ControlSkinDelegate(AddressOf BuildCheckBoxSkin))
            __controlSkins(RadioButtonSkinKey) = New ControlSkin(GetType(TCAdmin.SDK.Web.UI.RadioButton), New ControlSkinDelegate(AddressOf BuildRadioButtonSkin))
            __controlSkins(NormalButtonSkinKey) = New ControlSkin(GetType(TCAdmin.SDK.Web.UI.Button), New ControlSkinDelegate(AddressOf BuildNormalButtonSkin))
            __controlSkins(CancelButtonSkinKey) = New ControlSkin(GetType(TCAdmin.SDK.Web.UI.Button), New ControlSkinDelegate(AddressOf BuildCancelButtonSkin))
            __controlSkins(DeleteButtonSkinKey) = New ControlSkin(GetType(TCAdmin.SDK.Web.UI.Button), New ControlSkinDelegate(AddressOf BuildDeleteButtonSkin))
            __controlSkins(SaveButtonSkinKey) = New ControlSkin(GetType(TCAdmin.SDK.Web.UI.Button), New ControlSkinDelegate(AddressOf BuildSaveButtonSkin))
            __controlSkins(OKButtonSkinKey) = New ControlSkin(GetType(TCAdmin.SDK.Web.UI.Button), New ControlSkinDelegate(AddressOf BuildOKButtonSkin))
            __controlSkins(UploadButtonSkinKey) = New ControlSkin(GetType(TCAdmin.SDK.Web.UI.Button), New ControlSkinDelegate(AddressOf BuildUploadButtonSkin))
            ' The toolbar registrations follow the same order as the key fields. Each builder only
            ' sets an icon, so the order here has no effect on results and only eases matching
            ' keys to builders.
            __controlSkins(TabToolBarDeleteButtonSkinKey) = New ControlSkin(GetType(Telerik.Web.UI.RadToolBarButton), New ControlSkinDelegate(AddressOf BuildTabToolBarDeleteButtonSkin))
            __controlSkins(TabToolBarCompressButtonSkinKey) = New ControlSkin(GetType(Telerik.Web.UI.RadToolBarButton), New ControlSkinDelegate(AddressOf BuildTabToolBarCompressButtonSkin))
            __controlSkins(TabToolBarSaveButtonSkinKey) = New ControlSkin(GetType(Telerik.Web.UI.RadToolBarButton), New ControlSkinDelegate(AddressOf BuildTabToolBarSaveButtonSkin))
            __controlSkins(TabToolBarNewButtonSkinKey) = New ControlSkin(GetType(Telerik.Web.UI.RadToolBarButton), New ControlSkinDelegate(AddressOf BuildTabToolBarNewButtonSkin))
            __controlSkins(TabToolBarRefreshButtonSkinKey) = New ControlSkin(GetType(Telerik.Web.UI.RadToolBarButton), New ControlSkinDelegate(AddressOf BuildTabToolBarRefreshButtonSkin))
            __controlSkins(TabToolBarInfoButtonSkinKey) = New ControlSkin(GetType(Telerik.Web.UI.RadToolBarButton), New ControlSkinDelegate(AddressOf BuildTabToolBarInfoButtonSkin))
            __controlSkins(TabToolBarOKButtonSkinKey) = New ControlSkin(GetType(Telerik.Web.UI.RadToolBarButton), New ControlSkinDelegate(AddressOf BuildTabToolBarOKButtonSkin))
            __controlSkins(TabToolBarDownloadButtonSkinKey) = New ControlSkin(GetType(Telerik.Web.UI.RadToolBarButton), New ControlSkinDelegate(AddressOf BuildTabToolBarDownloadButtonSkin))
            __controlSkins(TabToolBarLinkButtonSkinKey) = New ControlSkin(GetType(Telerik.Web.UI.RadToolBarButton), New ControlSkinDelegate(AddressOf BuildTabToolBarLinkButtonSkin))
            __controlSkins(TabToolBarUploadButtonSkinKey) = New ControlSkin(GetType(Telerik.Web.UI.RadToolBarButton), New ControlSkinDelegate(AddressOf BuildTabToolBarUploadButtonSkin))
            __controlSkins(TabToolBarCancelButtonSkinKey) = New ControlSkin(GetType(Telerik.Web.UI.RadToolBarButton), New ControlSkinDelegate(AddressOf BuildTabToolBarCancelButtonSkin))
            __controlSkins(TabToolBarNewFolderButtonSkinKey) = New ControlSkin(GetType(Telerik.Web.UI.RadToolBarButton), New ControlSkinDelegate(AddressOf BuildTabToolBarNewFolderButtonSkin))
            __controlSkins(TabToolBarCopyButtonSkinKey) = New ControlSkin(GetType(Telerik.Web.UI.RadToolBarButton), New ControlSkinDelegate(AddressOf BuildTabToolBarCopyButtonSkin))
            __controlSkins(TabToolBarConsoleButtonSkinKey) = New ControlSkin(GetType(Telerik.Web.UI.RadToolBarButton), New ControlSkinDelegate(AddressOf BuildTabToolBarConsoleButtonSkin))
            ' Registered with the ToolBarCancelButton type to match its key. Using
            ' RadToolBarButton here while the key names ToolBarCancelButton would hand that
            ' builder a control its cast does not expect.
            __controlSkins(ToolBarCancelButtonSkinKey) = New ControlSkin(GetType(TCAdmin.SDK.Web.UI.ToolBarCancelButton), New ControlSkinDelegate(AddressOf BuildToolBarCancelButtonSkin))
            __controlSkins(PanelSkinKey) = New ControlSkin(GetType(TCAdmin.SDK.Web.UI.Panel), New ControlSkinDelegate(AddressOf BuildPanelSkin))
            __controlSkins(TableHeaderPanelSkinKey) = New ControlSkin(GetType(TCAdmin.SDK.Web.UI.Panel), New ControlSkinDelegate(AddressOf BuildTableHeaderPanelSkin))
            __controlSkins(TableFooterPanelSkinKey) = New ControlSkin(GetType(TCAdmin.SDK.Web.UI.Panel), New ControlSkinDelegate(AddressOf BuildTableFooterPanelSkin))
            __controlSkins(NumericTextBoxSkinKey) = New ControlSkin(GetType(TCAdmin.SDK.Web.UI.NumericTextBox), New ControlSkinDelegate(AddressOf BuildNumericTextBoxSkin))
            __controlSkins(NumericTextBoxUIntSkinKey) = New ControlSkin(GetType(TCAdmin.SDK.Web.UI.NumericTextBox), New ControlSkinDelegate(AddressOf BuildNumericTextBoxUIntSkin))
            __controlSkins(NumericTextBoxIntSkinKey) = New ControlSkin(GetType(TCAdmin.SDK.Web.UI.NumericTextBox), New ControlSkinDelegate(AddressOf BuildNumericTextBoxIntSkin))
            __controlSkins(NumericTextBoxMaxIntSkinKey) = New ControlSkin(GetType(TCAdmin.SDK.Web.UI.NumericTextBox), New ControlSkinDelegate(AddressOf BuildNumericTextBoxMaxIntSkin))
            __controlSkins(NumericTextBoxULongSkinKey) = New ControlSkin(GetType(TCAdmin.SDK.Web.UI.NumericTextBox), New ControlSkinDelegate(AddressOf BuildNumericTextBoxULongSkin))
            __controlSkins(NumericTextBoxBufferSkinKey) = New ControlSkin(GetType(TCAdmin.SDK.Web.UI.NumericTextBox), New ControlSkinDelegate(AddressOf BuildNumericTextBoxBufferSkin))
            __controlSkins(MaskedTextBoxSkinKey) = New ControlSkin(GetType(TCAdmin.SDK.Web.UI.MaskedTextBox), New ControlSkinDelegate(AddressOf BuildMaskedTextBoxSkin))
            __controlSkins(LabelSkinKey) = New ControlSkin(GetType(TCAdmin.SDK.Web.UI.Label), New ControlSkinDelegate(AddressOf BuildLabelSkin))
            __controlSkins(LabelSliderSkinKey) = New ControlSkin(GetType(TCAdmin.SDK.Web.UI.Label), New ControlSkinDelegate(AddressOf BuildLabelSliderSkin))
            __controlSkins(LabelSliderNameSkinKey) = New ControlSkin(GetType(TCAdmin.SDK.Web.UI.Label), New ControlSkinDelegate(AddressOf BuildLabelSliderNameSkin))
            __controlSkins(IconHeaderLabelSkinKey) = New ControlSkin(GetType(TCAdmin.SDK.Web.UI.Label), New ControlSkinDelegate(AddressOf BuildIconHeaderLabelSkin))
            __controlSkins(MessageLabelSkinKey) = New ControlSkin(GetType(TCAdmin.SDK.Web.UI.Label), New ControlSkinDelegate(AddressOf BuildMessageLabelSkin))
            __controlSkins(ErrorLabelSkinKey) = New ControlSkin(GetType(TCAdmin.SDK.Web.UI.Label), New ControlSkinDelegate(AddressOf BuildErrorLabelSkin))
            __controlSkins(WarningLabelSkinKey) = New ControlSkin(GetType(TCAdmin.SDK.Web.UI.Label), New ControlSkinDelegate(AddressOf BuildWarningLabelSkin))
            __controlSkins(TableHeaderLabelSkinKey) = New ControlSkin(GetType(TCAdmin.SDK.Web.UI.Label), New ControlSkinDelegate(AddressOf BuildTableHeaderLabelSkin))
            __controlSkins(AjaxPanelSkinKey) = New ControlSkin(GetType(TCAdmin.SDK.Web.UI.AjaxPanel), New ControlSkinDelegate(AddressOf BuildAjaxPanelSkin))
            __controlSkins(HyperLinkSkinKey) = New ControlSkin(GetType(TCAdmin.SDK.Web.UI.HyperLink), New ControlSkinDelegate(AddressOf BuildHyperLinkSkin))
            __controlSkins(HyperLinkCommandSkinKey) = New ControlSkin(GetType(TCAdmin.SDK.Web.UI.HyperLink), New ControlSkinDelegate(AddressOf BuildHyperLinkCommandSkin))
            __controlSkins(LinkButtonSkinKey) = New ControlSkin(GetType(TCAdmin.SDK.Web.UI.LinkButton), New ControlSkinDelegate(AddressOf BuildLinkButtonSkin))
            __controlSkins(DialogLinkButtonSkinKey) = New ControlSkin(GetType(TCAdmin.SDK.Web.UI.DialogLinkButton), New ControlSkinDelegate(AddressOf BuildDialogLinkButtonSkin))
            __controlSkins(TextBoxSkinKey) = New ControlSkin(GetType(TCAdmin.SDK.Web.UI.TextBox), New ControlSkinDelegate(AddressOf BuildTextBoxSkin))
            __controlSkins(TextAreaSkinKey) = New ControlSkin(GetType(TCAdmin.SDK.Web.UI.TextBox), New ControlSkinDelegate(AddressOf BuildTextAreaSkin))
            __controlSkins(TextAreaWrapSkinKey) = New ControlSkin(GetType(TCAdmin.SDK.Web.UI.TextBox), New ControlSkinDelegate(AddressOf BuildTextAreaWrapSkin))
            __controlSkins(TextAreaLargeScriptSkinKey) = New ControlSkin(GetType(TCAdmin.SDK.Web.UI.TextBox), New ControlSkinDelegate(AddressOf BuildTextAreaLargeScriptSkin))
            __controlSkins(TextAreaLargeTextSkinKey) = New ControlSkin(GetType(TCAdmin.SDK.Web.UI.TextBox), New ControlSkinDelegate(AddressOf BuildTextAreaLargeTextSkin))
            __controlSkins(FileManRenameSkinKey) = New ControlSkin(GetType(TCAdmin.SDK.Web.UI.ImageButton), New ControlSkinDelegate(AddressOf BuildFileManRenameSkin))
            __controlSkins(FileManEditSkinKey) = New ControlSkin(GetType(TCAdmin.SDK.Web.UI.ImageButton), New ControlSkinDelegate(AddressOf BuildFileManEditSkin))
            __controlSkins(FileManDownloadSkinKey) = New ControlSkin(GetType(TCAdmin.SDK.Web.UI.ImageButton), New ControlSkinDelegate(AddressOf BuildFileManDownloadSkin))
            __controlSkins(FileManExtractSkinKey) = New ControlSkin(GetType(TCAdmin.SDK.Web.UI.ImageButton), New ControlSkinDelegate(AddressOf BuildFileManExtractSkin))
            __controlSkins(FileManFavSkinKey) = New ControlSkin(GetType(TCAdmin.SDK.Web.UI.ImageButton), New ControlSkinDelegate(AddressOf BuildFileManFavSkin))
            __controlSkins(FileManNotFavSkinKey) = New ControlSkin(GetType(TCAdmin.SDK.Web.UI.ImageButton), New ControlSkinDelegate(AddressOf BuildFileManNotFavSkin))
            ' DockConfig is an ImageButton skin grouped with the file manager icons. Its image
            ' comes from MenuIcons/Base, not from the Other folder the file manager icons use.
            __controlSkins(DockConfigSkinKey) = New ControlSkin(GetType(TCAdmin.SDK.Web.UI.ImageButton), New ControlSkinDelegate(AddressOf BuildDockConfigSkin))
            __controlSkins(GridImageUpdateSkinKey) = New ControlSkin(GetType(TCAdmin.SDK.Web.UI.Image), New ControlSkinDelegate(AddressOf BuildGridImageUpdateSkin))
            __controlSkins(GridImageCancelSkinKey) = New ControlSkin(GetType(TCAdmin.SDK.Web.UI.Image), New ControlSkinDelegate(AddressOf BuildGridImageCancelSkin))
            __controlSkins(GridExportExcelSkinKey) = New ControlSkin(GetType(TCAdmin.SDK.Web.UI.ImageButton), New ControlSkinDelegate(AddressOf BuildGridExportExcelSkin))
            __controlSkins(GridExportWordSkinKey) = New ControlSkin(GetType(TCAdmin.SDK.Web.UI.ImageButton), New ControlSkinDelegate(AddressOf BuildGridExportWordSkin))
            __controlSkins(GridExportTextSkinKey) = New ControlSkin(GetType(TCAdmin.SDK.Web.UI.ImageButton), New ControlSkinDelegate(AddressOf BuildGridExportTextSkin))
            __controlSkins(GridExportPDFSkinKey) = New ControlSkin(GetType(TCAdmin.SDK.Web.UI.ImageButton), New ControlSkinDelegate(AddressOf BuildGridExportPDFSkin))
            __controlSkins(ImageStartSkinKey) = New ControlSkin(GetType(TCAdmin.SDK.Web.UI.Image), New ControlSkinDelegate(AddressOf BuildImageStartSkin))
            __controlSkins(ImageRestartSkinKey) = New ControlSkin(GetType(TCAdmin.SDK.Web.UI.Image), New ControlSkinDelegate(AddressOf BuildImageRestartSkin))
            __controlSkins(ImageStopSkinKey) = New ControlSkin(GetType(TCAdmin.SDK.Web.UI.Image), New ControlSkinDelegate(AddressOf BuildImageStopSkin))
            __controlSkins(ImageManageSkinKey) = New ControlSkin(GetType(TCAdmin.SDK.Web.UI.Image), New ControlSkinDelegate(AddressOf BuildImageManageSkin))
            ' Registered with the Image type, matching FileManFavImageSkinKey. It sits apart from
            ' the ImageButton FileManFav entry because the two keys differ in type.
            __controlSkins(FileManFavImageSkinKey) = New ControlSkin(GetType(TCAdmin.SDK.Web.UI.Image), New ControlSkinDelegate(AddressOf BuildFileManFavImageSkin))
            __controlSkins(TableTabPageSkinKey) = New ControlSkin(GetType(TCAdmin.SDK.Web.UI.TabPage), New ControlSkinDelegate(AddressOf BuildTableTabPageSkin))
            __controlSkins(TableTabPageMaxSizeSkinKey) = New ControlSkin(GetType(TCAdmin.SDK.Web.UI.TabPage), New ControlSkinDelegate(AddressOf BuildTableTabPageMaxSizeSkin))
            __controlSkins(MessageSkinKey) = New ControlSkin(GetType(TCAdmin.SDK.Web.UI.Message), New ControlSkinDelegate(AddressOf BuildMessageSkin))
            __controlSkins(GridMessageSkinKey) = New ControlSkin(GetType(TCAdmin.SDK.Web.UI.Message), New ControlSkinDelegate(AddressOf BuildGridMessageSkin))
            __controlSkins(DefaultLoadingImageSkinKey) = New ControlSkin(GetType(TCAdmin.SDK.Web.UI.Image), New ControlSkinDelegate(AddressOf BuildDefaultLoadingImageSkin))
            __controlSkins(MonitorRestartingImageSkinKey) = New ControlSkin(GetType(TCAdmin.SDK.Web.UI.Image), New ControlSkinDelegate(AddressOf BuildMonitorRestartingImageSkin))
            __controlSkins(GridLoadingImageSkinKey) = New ControlSkin(GetType(TCAdmin.SDK.Web.UI.Image), New ControlSkinDelegate(AddressOf BuildGridLoadingImageSkin))
            __controlSkins(CodeEditorSkinKey) = New ControlSkin(GetType(TCAdmin.SDK.Web.UI.CodeEditor), New ControlSkinDelegate(AddressOf BuildCodeEditorSkin))
            __controlSkins(DropDownListSkinKey) = New ControlSkin(GetType(TCAdmin.SDK.Web.UI.DropDownList), New ControlSkinDelegate(AddressOf BuildDropDownListSkin))
            __controlSkins(AdvancedDropDownListSkinKey) = New ControlSkin(GetType(TCAdmin.SDK.Web.UI.AdvancedDropDownList), New ControlSkinDelegate(AddressOf BuildAdvancedDropDownListSkin))
            __controlSkins(RadMultiPageSkinKey) = New ControlSkin(GetType(Telerik.Web.UI.RadMultiPage), New ControlSkinDelegate(AddressOf BuildRadMultiPageSkin))
            __controlSkins(DefaultLoadingPanelSkinKey) = New ControlSkin(GetType(Telerik.Web.UI.RadAjaxLoadingPanel), New ControlSkinDelegate(AddressOf BuildDefaultLoadingPanelSkin))
            __controlSkins(RadPageViewSkinKey) = New ControlSkin(GetType(Telerik.Web.UI.RadPageView), New ControlSkinDelegate(AddressOf BuildRadPageViewSkin))
            __controlSkins(PageViewPaddedSkinKey) = New ControlSkin(GetType(Telerik.Web.UI.RadPageView), New ControlSkinDelegate(AddressOf BuildPageViewPaddedSkin))
            __controlSkins(WindowManagerSkinKey) = New ControlSkin(GetType(Telerik.Web.UI.RadWindowManager), New ControlSkinDelegate(AddressOf BuildWindowManagerSkin))
            __controlSkins(RadPanelbarSkinKey) = New ControlSkin(GetType(Telerik.Web.UI.RadPanelBar), New ControlSkinDelegate(AddressOf BuildRadPanelbarSkin))
            __controlSkins(RadTabStripSkinKey) = New ControlSkin(GetType(Telerik.Web.UI.RadTabStrip), New ControlSkinDelegate(AddressOf BuildRadTabStripSkin))
            __controlSkins(RadPaneSkinKey) = New ControlSkin(GetType(Telerik.Web.UI.RadPane), New ControlSkinDelegate(AddressOf BuildRadPaneSkin))
            __controlSkins(RadSplitterSkinKey) = New ControlSkin(GetType(Telerik.Web.UI.RadSplitter), New ControlSkinDelegate(AddressOf BuildRadSplitterSkin))
            __controlSkins(GridSkinKey) = New ControlSkin(GetType(TCAdmin.SDK.Web.UI.RadGrid), New ControlSkinDelegate(AddressOf BuildGridSkin))
            __controlSkins(SimpleGridSkinKey) = New ControlSkin(GetType(TCAdmin.SDK.Web.UI.RadGrid), New ControlSkinDelegate(AddressOf BuildSimpleGridSkin))
            __controlSkins(RadSchedulerSkinKey) = New ControlSkin(GetType(Telerik.Web.UI.RadScheduler), New ControlSkinDelegate(AddressOf BuildRadSchedulerSkin))
            __controlSkins(PanelBarSkinKey) = New ControlSkin(GetType(Telerik.Web.UI.RadPanelBar), New ControlSkinDelegate(AddressOf BuildPanelBarSkin))
            __controlSkins(RadTreeViewSkinKey) = New ControlSkin(GetType(Telerik.Web.UI.RadTreeView), New ControlSkinDelegate(AddressOf BuildRadTreeViewSkin))
            ' Last of the 94 registrations. A new skin added after this line should also raise the
            ' size hint above if it is to stay in step with the entry count.
            __controlSkins(RadListBoxSkinKey) = New ControlSkin(GetType(Telerik.Web.UI.RadListBox), New ControlSkinDelegate(AddressOf BuildRadListBoxSkin))
            If Not __initialized Then
                __initialized = True
            End If
        End Sub

        ''' <summary>
        ''' Gives the folder that relative paths in this theme resolve from. It is fixed to the
        ''' Default theme folder, so renaming that folder also means changing this string and every
        ''' ~/App_Themes/Default path in this class.
        ''' </summary>
        Protected Overrides ReadOnly Property AppRelativeTemplateSourceDirectory As String
            Get
                Return "/App_Themes/Default/"
            End Get
        End Property

        ''' <summary>
        ''' ASP.NET looks up a control's skin here with a key made from the control's type and its
        ''' SkinID. The same dictionary instance is returned on every call, not a copy.
        ''' </summary>
        Protected Overrides ReadOnly Property ControlSkins As IDictionary
            Get
                Return __controlSkins
            End Get
        End Property

        ''' <summary>
        ''' Returns the array field itself, so every caller sees the same array object that the
        ''' constructor built.
        ''' </summary>
        Protected Overrides ReadOnly Property LinkedStyleSheets As String()
            Get
                Return __linkedStyleSheets
            End Get
        End Property

        ' CheckBox / RadioButton
        Private Function BuildCheckBoxSkin(ctrl As Control) As Control
            ' Every builder follows this pattern: CType to the expected type, set properties on
            ' that same object, return it. The cast throws InvalidCastException if the control is
            ' of another type, which lookups through the matching key do not produce.
            Dim checkBox As TCAdmin.SDK.Web.UI.CheckBox = CType(ctrl, TCAdmin.SDK.Web.UI.CheckBox)
            checkBox.CssClass = "CheckBox"
            Return checkBox
        End Function

        Private Function BuildRadioButtonSkin(ctrl As Control) As Control
            Dim radioButton As TCAdmin.SDK.Web.UI.RadioButton = CType(ctrl, TCAdmin.SDK.Web.UI.RadioButton)
            ' The class name matches the SkinID here, as with CheckBox; several later skins use
            ' class names that differ from their SkinID.
            radioButton.CssClass = "RadioButton"
            Return radioButton
        End Function

        ' Button
        Private Function BuildNormalButtonSkin(ctrl As Control) As Control
            Dim button As TCAdmin.SDK.Web.UI.Button = CType(ctrl, TCAdmin.SDK.Web.UI.Button)
            ' The two-class value lets one shared Button rule style every variant, while the
            ' second class picks the variant look. The other Button builders keep the same leading
            ' Button class.
            button.CssClass = "Button NormalButton"
            Return button
        End Function

        Private Function BuildCancelButtonSkin(ctrl As Control) As Control
            Dim button As TCAdmin.SDK.Web.UI.Button = CType(ctrl, TCAdmin.SDK.Web.UI.Button)
            button.CssClass = "Button CancelButton"
            Return button
        End Function

        Private Function BuildDeleteButtonSkin(ctrl As Control) As Control
            Dim button As TCAdmin.SDK.Web.UI.Button = CType(ctrl, TCAdmin.SDK.Web.UI.Button)
            ' DeleteButton differs from the other variants only by its second class; any distinct
            ' colour or icon for delete actions has to come from CSS keyed on DeleteButton.
            button.CssClass = "Button DeleteButton"
            Return button
        End Function

        Private Function BuildSaveButtonSkin(ctrl As Control) As Control
            Dim button As TCAdmin.SDK.Web.UI.Button = CType(ctrl, TCAdmin.SDK.Web.UI.Button)
            button.CssClass = "Button SaveButton"
            Return button
        End Function

        Private Function BuildOKButtonSkin(ctrl As Control) As Control
            Dim button As TCAdmin.SDK.Web.UI.Button = CType(ctrl, TCAdmin.SDK.Web.UI.Button)
            button.CssClass = "Button OKButton"
            Return button
        End Function

        Private Function BuildUploadButtonSkin(ctrl As Control) As Control
            Dim button As TCAdmin.SDK.Web.UI.Button = CType(ctrl, TCAdmin.SDK.Web.UI.Button)
            button.CssClass = "Button UploadButton"
            Return button
        End Function

        ' ToolBar
        Private Function BuildTabToolBarDeleteButtonSkin(ctrl As Control) As Control
            Dim toolBarButton As Telerik.Web.UI.RadToolBarButton = CType(ctrl, Telerik.Web.UI.RadToolBarButton)
            ' Only ImageUrl is set; text, tooltip and command values stay as the page declares
            ' them. The file name follows the SkinID, so TabToolBarDeleteButton maps to
            ' ToolBarDelete.png in the Buttons folder.
            toolBarButton.ImageUrl = "~/App_Themes/Default/Images/ControlPanel/Buttons/ToolBarDelete.png"
            Return toolBarButton
        End Function

        Private Function BuildTabToolBarCompressButtonSkin(ctrl As Control) As Control
            Dim toolBarButton As Telerik.Web.UI.RadToolBarButton = CType(ctrl, Telerik.Web.UI.RadToolBarButton)
            toolBarButton.ImageUrl = "~/App_Themes/Default/Images/ControlPanel/Buttons/ToolBarCompress.png"
            Return toolBarButton
        End Function

        Private Function BuildTabToolBarSaveButtonSkin(ctrl As Control) As Control
            Dim toolBarButton As Telerik.Web.UI.RadToolBarButton = CType(ctrl, Telerik.Web.UI.RadToolBarButton)
            toolBarButton.ImageUrl = "~/App_Themes/Default/Images/ControlPanel/Buttons/ToolBarSave.png"
            Return toolBarButton
        End Function

        Private Function BuildTabToolBarNewButtonSkin(ctrl As Control) As Control
            Dim toolBarButton As Telerik.Web.UI.RadToolBarButton = CType(ctrl, Telerik.Web.UI.RadToolBarButton)
            toolBarButton.ImageUrl = "~/App_Themes/Default/Images/ControlPanel/Buttons/ToolBarNew.png"
            Return toolBarButton
        End Function

        Private Function BuildTabToolBarRefreshButtonSkin(ctrl As Control) As Control
            Dim toolBarButton As Telerik.Web.UI.RadToolBarButton = CType(ctrl, Telerik.Web.UI.RadToolBarButton)
            toolBarButton.ImageUrl = "~/App_Themes/Default/Images/ControlPanel/Buttons/ToolBarRefresh.png"
            Return toolBarButton
        End Function

        Private Function BuildTabToolBarInfoButtonSkin(ctrl As Control) As Control
            Dim toolBarButton As Telerik.Web.UI.RadToolBarButton = CType(ctrl, Telerik.Web.UI.RadToolBarButton)
            toolBarButton.ImageUrl = "~/App_Themes/Default/Images/ControlPanel/Buttons/ToolBarInfo.png"
            Return toolBarButton
        End Function

        Private Function BuildTabToolBarOKButtonSkin(ctrl As Control) As Control
            Dim toolBarButton As Telerik.Web.UI.RadToolBarButton = CType(ctrl, Telerik.Web.UI.RadToolBarButton)
            toolBarButton.ImageUrl = "~/App_Themes/Default/Images/ControlPanel/Buttons/ToolBarOK.png"
            Return toolBarButton
        End Function

        Private Function BuildTabToolBarDownloadButtonSkin(ctrl As Control) As Control
            Dim toolBarButton As Telerik.Web.UI.RadToolBarButton = CType(ctrl, Telerik.Web.UI.RadToolBarButton)
            toolBarButton.ImageUrl = "~/App_Themes/Default/Images/ControlPanel/Buttons/ToolBarDownload.png"
            Return toolBarButton
        End Function

        Private Function BuildTabToolBarLinkButtonSkin(ctrl As Control) As Control
            Dim toolBarButton As Telerik.Web.UI.RadToolBarButton = CType(ctrl, Telerik.Web.UI.RadToolBarButton)
            ' The link icon is the same for any link action; what the button does is left to the
            ' page.
            toolBarButton.ImageUrl = "~/App_Themes/Default/Images/ControlPanel/Buttons/ToolBarLink.png"
            Return toolBarButton
        End Function

        Private Function BuildTabToolBarUploadButtonSkin(ctrl As Control) As Control
            Dim toolBarButton As Telerik.Web.UI.RadToolBarButton = CType(ctrl, Telerik.Web.UI.RadToolBarButton)
            toolBarButton.ImageUrl = "~/App_Themes/Default/Images/ControlPanel/Buttons/ToolBarUpload.png"
            Return toolBarButton
        End Function

        Private Function BuildTabToolBarCancelButtonSkin(ctrl As Control) As Control
            Dim toolBarButton As Telerik.Web.UI.RadToolBarButton = CType(ctrl, Telerik.Web.UI.RadToolBarButton)
            toolBarButton.ImageUrl = "~/App_Themes/Default/Images/ControlPanel/Buttons/ToolBarCancel.png"
            Return toolBarButton
        End Function

        Private Function BuildTabToolBarNewFolderButtonSkin(ctrl As Control) As Control
            Dim toolBarButton As Telerik.Web.UI.RadToolBarButton = CType(ctrl, Telerik.Web.UI.RadToolBarButton)
            toolBarButton.ImageUrl = "~/App_Themes/Default/Images/ControlPanel/Buttons/ToolBarNewFolder.png"
            Return toolBarButton
        End Function

        Private Function BuildTabToolBarCopyButtonSkin(ctrl As Control) As Control
            Dim toolBarButton As Telerik.Web.UI.RadToolBarButton = CType(ctrl, Telerik.Web.UI.RadToolBarButton)
            toolBarButton.ImageUrl = "~/App_Themes/Default/Images/ControlPanel/Buttons/ToolBarCopy.png"
            Return toolBarButton
        End Function

        Private Function BuildTabToolBarConsoleButtonSkin(ctrl As Control) As Control
            Dim toolBarButton As Telerik.Web.UI.RadToolBarButton = CType(ctrl, Telerik.Web.UI.RadToolBarButton)
            ' Here the file name does not follow the SkinID: TabToolBarConsoleButton maps to
            ' ToolBarRemoteConsole.png, so a search for ToolBarConsole.png finds nothing.
            toolBarButton.ImageUrl = "~/App_Themes/Default/Images/ControlPanel/Buttons/ToolBarRemoteConsole.png"
            Return toolBarButton
        End Function

        Private Function BuildToolBarCancelButtonSkin(ctrl As Control) As Control
            Dim cancelButton As TCAdmin.SDK.Web.UI.ToolBarCancelButton = CType(ctrl, TCAdmin.SDK.Web.UI.ToolBarCancelButton)
            ' Points at the same ToolBarCancel.png as the RadToolBarButton cancel skin, so both
            ' cancel controls show one icon even though they have different types.
            cancelButton.ImageUrl = "~/App_Themes/Default/Images/ControlPanel/Buttons/ToolBarCancel.png"
            Return cancelButton
        End Function

        ' Container
        Private Function BuildPanelSkin(ctrl As Control) As Control
            Dim panel As TCAdmin.SDK.Web.UI.Panel = CType(ctrl, TCAdmin.SDK.Web.UI.Panel)
            ' The class name Panel is also used by the AjaxPanel skin, so any CSS rule for Panel
            ' affects both control types.
            panel.CssClass = "Panel"
            Return panel
        End Function

        Private Function BuildTableHeaderPanelSkin(ctrl As Control) As Control
            Dim panel As TCAdmin.SDK.Web.UI.Panel = CType(ctrl, TCAdmin.SDK.Web.UI.Panel)
            ' The class is HeaderPanel, not TableHeaderPanel, so CSS for this skin is found under
            ' the shorter name.
            panel.CssClass = "HeaderPanel"
            ' Width 100 percent makes the header span its container. Width is a property of the
            ' control itself, while CssClass only names rules defined in the linked sheets.
            panel.Width = New Unit(100, UnitType.Percentage)
            Return panel
        End Function

        Private Function BuildTableFooterPanelSkin(ctrl As Control) As Control
            Dim panel As TCAdmin.SDK.Web.UI.Panel = CType(ctrl, TCAdmin.SDK.Web.UI.Panel)
            ' Mirrors the header panel with class FooterPanel and the same full-width setting, so
            ' header and footer line up across the same container.
            panel.CssClass = "FooterPanel"
            panel.Width = New Unit(100, UnitType.Percentage)
            Return panel
        End Function

        ' NumericTextBox
        Private Function BuildNumericTextBoxSkin(ctrl As Control) As Control
            Dim numericTextBox As TCAdmin.SDK.Web.UI.NumericTextBox = CType(ctrl, TCAdmin.SDK.Web.UI.NumericTextBox)
            numericTextBox.CssClass = "TextBox"
            ' EmptyMessage is display text the input shows while it has no content; it is a
            ' string, not a numeric value, and it sets no value.
            numericTextBox.EmptyMessage = "0"
            Return numericTextBox
        End Function

        Private Function BuildNumericTextBoxUIntSkin(ctrl As Control) As Control
            Dim numericTextBox As TCAdmin.SDK.Web.UI.NumericTextBox = CType(ctrl, TCAdmin.SDK.Web.UI.NumericTextBox)
            numericTextBox.CssClass = "TextBox"
            numericTextBox.EmptyMessage = "0"
            ' MaxLength 5 matches the digit count of the largest allowed value, 65535, and
            ' MinValue 0 rules out a minus sign, so every value in range can still be typed.
            numericTextBox.MaxLength = 5
            numericTextBox.MaxValue = 65535
            numericTextBox.MinValue = 0
            ' An empty group separator keeps 65535 from being shown as 65,535, which would need 6
            ' characters and exceed the MaxLength of 5. DecimalDigits 0 limits the field to whole
            ' numbers.
            numericTextBox.NumberFormat.GroupSeparator = ""
            numericTextBox.NumberFormat.DecimalDigits = 0
            ' Only this numeric skin fixes a width, 100 pixels; the other numeric skins take their
            ' width from CSS or from the page.
            numericTextBox.Width = New Unit(100, UnitType.Pixel)
            Return numericTextBox
        End Function

        Private Function BuildNumericTextBoxIntSkin(ctrl As Control) As Control
            Dim numericTextBox As TCAdmin.SDK.Web.UI.NumericTextBox = CType(ctrl, TCAdmin.SDK.Web.UI.NumericTextBox)
            numericTextBox.CssClass = "TextBox"
            numericTextBox.EmptyMessage = "0"
            ' MaxLength 6 leaves room for the sign: "-32767" is six characters, one minus and five
            ' digits. The range is symmetric, from -32767 to 32767.
            numericTextBox.MaxLength = 6
            numericTextBox.MaxValue = 32767
            numericTextBox.MinValue = -32767
            numericTextBox.NumberFormat.GroupSeparator = ""
            numericTextBox.NumberFormat.DecimalDigits = 0
            Return numericTextBox
        End Function

        Private Function BuildNumericTextBoxMaxIntSkin(ctrl As Control) As Control
            Dim numericTextBox As TCAdmin.SDK.Web.UI.NumericTextBox = CType(ctrl, TCAdmin.SDK.Web.UI.NumericTextBox)
            numericTextBox.CssClass = "TextBox"
            numericTextBox.EmptyMessage = "0"
            ' 2147483647 is Integer.MaxValue and has ten digits, matching MaxLength 10. MinValue 0
            ' means no sign character is needed.
            numericTextBox.MaxLength = 10
            numericTextBox.MaxValue = 2147483647
            numericTextBox.MinValue = 0
            numericTextBox.NumberFormat.GroupSeparator = ""
            numericTextBox.NumberFormat.DecimalDigits = 0
            Return numericTextBox
        End Function

        Private Function BuildNumericTextBoxULongSkin(ctrl As Control) As Control
            Dim numericTextBox As TCAdmin.SDK.Web.UI.NumericTextBox = CType(ctrl, TCAdmin.SDK.Web.UI.NumericTextBox)
            numericTextBox.CssClass = "TextBox"
            numericTextBox.EmptyMessage = "0"
            ' MaxLength 20 matches the 20 digits of the largest value in this range. The maximum
            ' is written as a Double literal, so the control receives it as a floating-point
            ' number.
            numericTextBox.MaxLength = 20
            numericTextBox.MaxValue = 1.8446744073709552E+19
            numericTextBox.MinValue = 0
            numericTextBox.NumberFormat.GroupSeparator = ""
            numericTextBox.NumberFormat.DecimalDigits = 0
            Return numericTextBox
        End Function

        Private Function BuildNumericTextBoxBufferSkin(ctrl As Control) As Control
            Dim numericTextBox As TCAdmin.SDK.Web.UI.NumericTextBox = CType(ctrl, TCAdmin.SDK.Web.UI.NumericTextBox)
            numericTextBox.CssClass = "TextBox"
            ' The empty text 196608 lies inside the allowed range of 65536 to 1048576, and
            ' MaxLength 7 fits the seven digits of 1048576. The empty text is only shown; it does
            ' not fill the field.
            numericTextBox.EmptyMessage = "196608"
            numericTextBox.MaxLength = 7
            numericTextBox.MaxValue = 1048576
            numericTextBox.MinValue = 65536
            numericTextBox.NumberFormat.GroupSeparator = ""
            numericTextBox.NumberFormat.DecimalDigits = 0
            Return numericTextBox
        End Function

        ' MaskedTextBox
        Private Function BuildMaskedTextBoxSkin(ctrl As Control) As Control
            Dim maskedTextBox As TCAdmin.SDK.Web.UI.MaskedTextBox = CType(ctrl, TCAdmin.SDK.Web.UI.MaskedTextBox)
            ' HideOnBlur False keeps the mask prompt visible after focus leaves the box, so users
            ' still see the expected format. The box shares the TextBox class with plain and
            ' numeric text boxes.
            maskedTextBox.HideOnBlur = False
            maskedTextBox.CssClass = "TextBox"
            Return maskedTextBox
        End Function

        ' Label
        Private Function BuildLabelSkin(ctrl As Control) As Control
            Dim label As TCAdmin.SDK.Web.UI.Label = CType(ctrl, TCAdmin.SDK.Web.UI.Label)
            ' The plain Label skin uses class Label; the other label skins below each swap this
            ' for their own class, not adding to it.
            label.CssClass = "Label"
            Return label
        End Function

        Private Function BuildLabelSliderSkin(ctrl As Control) As Control
            Dim label As TCAdmin.SDK.Web.UI.Label = CType(ctrl, TCAdmin.SDK.Web.UI.Label)
            label.CssClass = "LabelSlider"
            Return label
        End Function

        Private Function BuildLabelSliderNameSkin(ctrl As Control) As Control
            Dim label As TCAdmin.SDK.Web.UI.Label = CType(ctrl, TCAdmin.SDK.Web.UI.Label)
            label.CssClass = "LabelSliderName"
            Return label
        End Function

        Private Function BuildIconHeaderLabelSkin(ctrl As Control) As Control
            Dim label As TCAdmin.SDK.Web.UI.Label = CType(ctrl, TCAdmin.SDK.Web.UI.Label)
            label.CssClass = "IconHeaderLabel"
            Return label
        End Function

        Private Function BuildMessageLabelSkin(ctrl As Control) As Control
            Dim label As TCAdmin.SDK.Web.UI.Label = CType(ctrl, TCAdmin.SDK.Web.UI.Label)
            ' Class names here do not follow the SkinID: MessageLabel maps to LabelMessage,
            ' ErrorLabel to TCAdmin_ErrorLabel and WarningLabel to LabelWarning. CSS for these
            ' skins has to be searched by class name, not by SkinID.
            label.CssClass = "LabelMessage"
            Return label
        End Function

        Private Function BuildErrorLabelSkin(ctrl As Control) As Control
            Dim label As TCAdmin.SDK.Web.UI.Label = CType(ctrl, TCAdmin.SDK.Web.UI.Label)
            label.CssClass = "TCAdmin_ErrorLabel"
            Return label
        End Function

        Private Function BuildWarningLabelSkin(ctrl As Control) As Control
            Dim label As TCAdmin.SDK.Web.UI.Label = CType(ctrl, TCAdmin.SDK.Web.UI.Label)
            label.CssClass = "LabelWarning"
            Return label
        End Function

        Private Function BuildTableHeaderLabelSkin(ctrl As Control) As Control
            ' Casts and returns without changing anything, so a Label with SkinID TableHeaderLabel
            ' matches a skin but looks the same as an unskinned one. The same holds for the
            ' Message, GridMessage, DropDownList and WindowManager skins.
            Dim label As TCAdmin.SDK.Web.UI.Label = CType(ctrl, TCAdmin.SDK.Web.UI.Label)
            Return label
        End Function

        Private Function BuildAjaxPanelSkin(ctrl As Control) As Control
            Dim ajaxPanel As TCAdmin.SDK.Web.UI.AjaxPanel = CType(ctrl, TCAdmin.SDK.Web.UI.AjaxPanel)
            ' Full height lets the panel fill a container that has a defined height; the class
            ' Panel is shared with the Panel skin.
            ajaxPanel.Height = New Unit(100, UnitType.Percentage)
            ajaxPanel.CssClass = "Panel"
            ' The client event values are names of client-side script functions, looked up by name
            ' when a request starts and when its response ends. Every AjaxPanel with this skin
            ' calls the same two functions.
            ajaxPanel.ClientEvents.OnRequestStart = "GlobalAjaxRequestStart"
            ajaxPanel.ClientEvents.OnResponseEnd = "GlobalAjaxResponseEnd"
            Return ajaxPanel
        End Function

        ' HyperLink
        Private Function BuildHyperLinkSkin(ctrl As Control) As Control
            Dim hyperLink As TCAdmin.SDK.Web.UI.HyperLink = CType(ctrl, TCAdmin.SDK.Web.UI.HyperLink)
            ' HyperLink keeps its own class, while the command-style link below and the link
            ' buttons all share HyperLinkCommand.
            hyperLink.CssClass = "HyperLink"
            Return hyperLink
        End Function

        Private Function BuildHyperLinkCommandSkin(ctrl As Control) As Control
            Dim hyperLink As TCAdmin.SDK.Web.UI.HyperLink = CType(ctrl, TCAdmin.SDK.Web.UI.HyperLink)
            hyperLink.CssClass = "HyperLinkCommand"
            Return hyperLink
        End Function

        Private Function BuildLinkButtonSkin(ctrl As Control) As Control
            Dim linkButton As TCAdmin.SDK.Web.UI.LinkButton = CType(ctrl, TCAdmin.SDK.Web.UI.LinkButton)
            ' LinkButton and DialogLinkButton reuse the HyperLinkCommand class, so postback
            ' buttons and dialog links look the same as command hyperlinks.
            linkButton.CssClass = "HyperLinkCommand"
            Return linkButton
        End Function

        Private Function BuildDialogLinkButtonSkin(ctrl As Control) As Control
            Dim dialogLinkButton As TCAdmin.SDK.Web.UI.DialogLinkButton = CType(ctrl, TCAdmin.SDK.Web.UI.DialogLinkButton)
            dialogLinkButton.CssClass = "HyperLinkCommand"
            Return dialogLinkButton
        End Function

        ' TextBox
        Private Function BuildTextBoxSkin(ctrl As Control) As Control
            Dim textBox As TCAdmin.SDK.Web.UI.TextBox = CType(ctrl, TCAdmin.SDK.Web.UI.TextBox)
            ' The TextBox class is also set by the numeric and masked text box skins, so a change
            ' to that CSS rule reaches all three control types.
            textBox.CssClass = "TextBox"
            Return textBox
        End Function

        Private Function BuildTextAreaSkin(ctrl As Control) As Control
            Dim textBox As TCAdmin.SDK.Web.UI.TextBox = CType(ctrl, TCAdmin.SDK.Web.UI.TextBox)
            ' TextArea and TextAreaWrap share the class TextArea and differ only in Wrap. In
            ' ASP.NET, Wrap takes effect only when TextMode is MultiLine, which this skin does not
            ' set; the page has to set it.
            textBox.Wrap = False
            textBox.CssClass = "TextArea"
            Return textBox
        End Function

        Private Function BuildTextAreaWrapSkin(ctrl As Control) As Control
            Dim textBox As TCAdmin.SDK.Web.UI.TextBox = CType(ctrl, TCAdmin.SDK.Web.UI.TextBox)
            textBox.Wrap = True
            textBox.CssClass = "TextArea"
            Return textBox
        End Function

        Private Function BuildTextAreaLargeScriptSkin(ctrl As Control) As Control
            Dim textBox As TCAdmin.SDK.Web.UI.TextBox = CType(ctrl, TCAdmin.SDK.Web.UI.TextBox)
            textBox.CssClass = "TextAreaLargeScript"
            textBox.Wrap = False
            ' spellcheck is written as a raw HTML attribute through IAttributeAccessor, because
            ' the TextBox class has no property for it. Browsers then skip spell checking in the
            ' script text.
            CType(textBox, IAttributeAccessor).SetAttribute("spellcheck", "false")
            Return textBox
        End Function

        Private Function BuildTextAreaLargeTextSkin(ctrl As Control) As Control
            Dim textBox As TCAdmin.SDK.Web.UI.TextBox = CType(ctrl, TCAdmin.SDK.Web.UI.TextBox)
            textBox.CssClass = "TextAreaLargeText"
            ' LargeText wraps and LargeScript does not, and only LargeScript turns off spell
            ' checking.
            textBox.Wrap = True
            Return textBox
        End Function

        ' ImageButton
        Private Function BuildFileManRenameSkin(ctrl As Control) As Control
            Dim imageButton As TCAdmin.SDK.Web.UI.ImageButton = CType(ctrl, TCAdmin.SDK.Web.UI.ImageButton)
            ' The file manager image buttons set only ImageUrl, and their images all live in the
            ' Other folder. Click handling and command arguments stay with the page.
            imageButton.ImageUrl = "~/App_Themes/Default/Images/ControlPanel/Other/Rename.png"
            Return imageButton
        End Function

        Private Function BuildFileManEditSkin(ctrl As Control) As Control
            Dim imageButton As TCAdmin.SDK.Web.UI.ImageButton = CType(ctrl, TCAdmin.SDK.Web.UI.ImageButton)
            imageButton.ImageUrl = "~/App_Themes/Default/Images/ControlPanel/Other/Edit.png"
            Return imageButton
        End Function

        Private Function BuildFileManDownloadSkin(ctrl As Control) As Control
            Dim imageButton As TCAdmin.SDK.Web.UI.ImageButton = CType(ctrl, TCAdmin.SDK.Web.UI.ImageButton)
            imageButton.ImageUrl = "~/App_Themes/Default/Images/ControlPanel/Other/Download.png"
            Return imageButton
        End Function

        Private Function BuildFileManExtractSkin(ctrl As Control) As Control
            Dim imageButton As TCAdmin.SDK.Web.UI.ImageButton = CType(ctrl, TCAdmin.SDK.Web.UI.ImageButton)
            ' Extract.gif is the only GIF among these file manager icons; the rest are PNG, so the
            ' extension must be kept when replacing images.
            imageButton.ImageUrl = "~/App_Themes/Default/Images/ControlPanel/Other/Extract.gif"
            Return imageButton
        End Function

        Private Function BuildFileManFavSkin(ctrl As Control) As Control
            Dim imageButton As TCAdmin.SDK.Web.UI.ImageButton = CType(ctrl, TCAdmin.SDK.Web.UI.ImageButton)
            imageButton.ImageUrl = "~/App_Themes/Default/Images/ControlPanel/Other/Favorite.png"
            Return imageButton
        End Function

        Private Function BuildFileManNotFavSkin(ctrl As Control) As Control
            Dim imageButton As TCAdmin.SDK.Web.UI.ImageButton = CType(ctrl, TCAdmin.SDK.Web.UI.ImageButton)
            ' The Fav and NotFav skins are two separate SkinIDs, so switching between them means
            ' changing the control's SkinID.
            imageButton.ImageUrl = "~/App_Themes/Default/Images/ControlPanel/Other/NotFavorite.png"
            Return imageButton
        End Function

        Private Function BuildDockConfigSkin(ctrl As Control) As Control
            Dim imageButton As TCAdmin.SDK.Web.UI.ImageButton = CType(ctrl, TCAdmin.SDK.Web.UI.ImageButton)
            ' The Dock24x24 file name suggests a 24-pixel icon, but the skin sets no size, so the
            ' image renders at its own dimensions.
            imageButton.ImageUrl = "~/App_Themes/Default/Images/ControlPanel/MenuIcons/Base/Dock24x24.png"
            Return imageButton
        End Function

        Private Function BuildGridImageUpdateSkin(ctrl As Control) As Control
            Dim image As TCAdmin.SDK.Web.UI.Image = CType(ctrl, TCAdmin.SDK.Web.UI.Image)
            ' TextTop aligns the top of the image with the top of the tallest text on the line,
            ' which keeps the small grid icons level with the text beside them.
            image.ImageAlign = ImageAlign.TextTop
            image.ImageUrl = "~/App_Themes/Default/Controls/Rad/Grid/Update.gif"
            Return image
        End Function

        Private Function BuildGridImageCancelSkin(ctrl As Control) As Control
            Dim image As TCAdmin.SDK.Web.UI.Image = CType(ctrl, TCAdmin.SDK.Web.UI.Image)
            image.ImageAlign = ImageAlign.TextTop
            image.ImageUrl = "~/App_Themes/Default/Controls/Rad/Grid/Cancel.gif"
            Return image
        End Function

        Private Function BuildGridExportExcelSkin(ctrl As Control) As Control
            Dim imageButton As TCAdmin.SDK.Web.UI.ImageButton = CType(ctrl, TCAdmin.SDK.Web.UI.ImageButton)
            ' The grid export icons live in Controls/Rad/Grid, the same folder the grid skins use
            ' as ImagesPath.
            imageButton.ImageUrl = "~/App_Themes/Default/Controls/Rad/Grid/ExportExcel.gif"
            Return imageButton
        End Function

        Private Function BuildGridExportWordSkin(ctrl As Control) As Control
            Dim imageButton As TCAdmin.SDK.Web.UI.ImageButton = CType(ctrl, TCAdmin.SDK.Web.UI.ImageButton)
            imageButton.ImageUrl = "~/App_Themes/Default/Controls/Rad/Grid/ExportWord.gif"
            Return imageButton
        End Function

        Private Function BuildGridExportTextSkin(ctrl As Control) As Control
            Dim imageButton As TCAdmin.SDK.Web.UI.ImageButton = CType(ctrl, TCAdmin.SDK.Web.UI.ImageButton)
            imageButton.ImageUrl = "~/App_Themes/Default/Controls/Rad/Grid/ExportText.gif"
            Return imageButton
        End Function

        Private Function BuildGridExportPDFSkin(ctrl As Control) As Control
            Dim imageButton As TCAdmin.SDK.Web.UI.ImageButton = CType(ctrl, TCAdmin.SDK.Web.UI.ImageButton)
            imageButton.ImageUrl = "~/App_Themes/Default/Controls/Rad/Grid/ExportPDF.gif"
            Return imageButton
        End Function

        Private Function BuildImageStartSkin(ctrl As Control) As Control
            Dim image As TCAdmin.SDK.Web.UI.Image = CType(ctrl, TCAdmin.SDK.Web.UI.Image)
            ' Start, Restart, Stop and Manage share the class TCAdmin_ServiceActionImage, so
            ' layout comes from one CSS rule and only the image file differs.
            image.CssClass = "TCAdmin_ServiceActionImage"
            image.ImageUrl = "~/App_Themes/Default/Images/ControlPanel/Buttons/Start.png"
            Return image
        End Function

        Private Function BuildImageRestartSkin(ctrl As Control) As Control
            Dim image As TCAdmin.SDK.Web.UI.Image = CType(ctrl, TCAdmin.SDK.Web.UI.Image)
            image.CssClass = "TCAdmin_ServiceActionImage"
            image.ImageUrl = "~/App_Themes/Default/Images/ControlPanel/Buttons/Restart.png"
            Return image
        End Function

        Private Function BuildImageStopSkin(ctrl As Control) As Control
            Dim image As TCAdmin.SDK.Web.UI.Image = CType(ctrl, TCAdmin.SDK.Web.UI.Image)
            image.CssClass = "TCAdmin_ServiceActionImage"
            image.ImageUrl = "~/App_Themes/Default/Images/ControlPanel/Buttons/Stop.png"
            Return image
        End Function

        Private Function BuildImageManageSkin(ctrl As Control) As Control
            Dim image As TCAdmin.SDK.Web.UI.Image = CType(ctrl, TCAdmin.SDK.Web.UI.Image)
            image.CssClass = "TCAdmin_ServiceActionImage"
            image.ImageUrl = "~/App_Themes/Default/Images/ControlPanel/Buttons/Manage.png"
            Return image
        End Function

        Private Function BuildFileManFavImageSkin(ctrl As Control) As Control
            Dim image As TCAdmin.SDK.Web.UI.Image = CType(ctrl, TCAdmin.SDK.Web.UI.Image)
            ' Uses the same Favorite.png as the ImageButton FileManFav skin but sets no class or
            ' alignment.
            image.ImageUrl = "~/App_Themes/Default/Images/ControlPanel/Other/Favorite.png"
            Return image
        End Function

        ' TabPage
        Private Function BuildTableTabPageSkin(ctrl As Control) As Control
            Dim tabPage As TCAdmin.SDK.Web.UI.TabPage = CType(ctrl, TCAdmin.SDK.Web.UI.TabPage)
            tabPage.CssClass = "TCAdmin_TableTabPage"
            Return tabPage
        End Function

        Private Function BuildTableTabPageMaxSizeSkin(ctrl As Control) As Control
            Dim tabPage As TCAdmin.SDK.Web.UI.TabPage = CType(ctrl, TCAdmin.SDK.Web.UI.TabPage)
            ' Sets the same class as the TableTabPage skin, so as written the two SkinIDs produce
            ' the same output.
            tabPage.CssClass = "TCAdmin_TableTabPage"
            Return tabPage
        End Function

        ' Message
        Private Function BuildMessageSkin(ctrl As Control) As Control
            Dim message As TCAdmin.SDK.Web.UI.Message = CType(ctrl, TCAdmin.SDK.Web.UI.Message)
            Return message
        End Function

        Private Function BuildGridMessageSkin(ctrl As Control) As Control
            Dim message As TCAdmin.SDK.Web.UI.Message = CType(ctrl, TCAdmin.SDK.Web.UI.Message)
            Return message
        End Function

        Private Function BuildDefaultLoadingImageSkin(ctrl As Control) As Control
            Dim image As TCAdmin.SDK.Web.UI.Image = CType(ctrl, TCAdmin.SDK.Web.UI.Image)
            ' The raw style attribute moves the image 25 percent down within its positioned
            ' container. GridLoadingImage uses the same value and file, while
            ' MonitorRestartingImage uses the file without the offset.
            CType(image, IAttributeAccessor).SetAttribute("style", "position:relative;top:25%;")
            image.ImageUrl = "~/App_Themes/Default/Images/ControlPanel/Loading.gif"
            Return image
        End Function

        Private Function BuildMonitorRestartingImageSkin(ctrl As Control) As Control
            Dim image As TCAdmin.SDK.Web.UI.Image = CType(ctrl, TCAdmin.SDK.Web.UI.Image)
            ' Same Loading.gif as the other loading images but with no style attribute, so it
            ' stays in normal flow.
            image.ImageUrl = "~/App_Themes/Default/Images/ControlPanel/Loading.gif"
            Return image
        End Function

        Private Function BuildGridLoadingImageSkin(ctrl As Control) As Control
            Dim image As TCAdmin.SDK.Web.UI.Image = CType(ctrl, TCAdmin.SDK.Web.UI.Image)
            CType(image, IAttributeAccessor).SetAttribute("style", "position:relative;top:25%;")
            image.ImageUrl = "~/App_Themes/Default/Images/ControlPanel/Loading.gif"
            Return image
        End Function

        Private Function BuildCodeEditorSkin(ctrl As Control) As Control
            Dim codeEditor As TCAdmin.SDK.Web.UI.CodeEditor = CType(ctrl, TCAdmin.SDK.Web.UI.CodeEditor)
            ' CodeEditor shares the class TextAreaLargeScript with the large script text box, so
            ' both editors follow one CSS rule.
            codeEditor.CssClass = "TextAreaLargeScript"
            Return codeEditor
        End Function

        ' DropDownList
        Private Function BuildDropDownListSkin(ctrl As Control) As Control
            Dim dropDownList As TCAdmin.SDK.Web.UI.DropDownList = CType(ctrl, TCAdmin.SDK.Web.UI.DropDownList)
            Return dropDownList
        End Function

        Private Function BuildAdvancedDropDownListSkin(ctrl As Control) As Control
            Dim advancedDropDownList As TCAdmin.SDK.Web.UI.AdvancedDropDownList = CType(ctrl, TCAdmin.SDK.Web.UI.AdvancedDropDownList)
            ' Skin "TCAdmin" together with EnableEmbeddedSkins False tells the Telerik control to
            ' use no built-in skin and to expect CSS for a skin named TCAdmin from the page, here
            ' from the sheets under Controls/Rad. The two settings are set together throughout
            ' this class.
            advancedDropDownList.Skin = "TCAdmin"
            advancedDropDownList.EnableEmbeddedSkins = False
            Return advancedDropDownList
        End Function

        ' Rad controls
        Private Function BuildRadMultiPageSkin(ctrl As Control) As Control
            Dim multiPage As Telerik.Web.UI.RadMultiPage = CType(ctrl, Telerik.Web.UI.RadMultiPage)
            ' Full height with automatic scroll bars makes the multipage fill its container and
            ' scroll its own content when that content is taller.
            multiPage.Height = New Unit(100, UnitType.Percentage)
            multiPage.ScrollBars = Telerik.Web.UI.MultiPageScrollBars.Auto
            Return multiPage
        End Function

        Private Function BuildDefaultLoadingPanelSkin(ctrl As Control) As Control
            Dim loadingPanel As Telerik.Web.UI.RadAjaxLoadingPanel = CType(ctrl, Telerik.Web.UI.RadAjaxLoadingPanel)
            loadingPanel.IsSticky = False
            ' MinDisplayTime 300 keeps the loading panel visible for at least 300 milliseconds
            ' even when the response is faster, and InitialDelayTime 0 shows it at once. IsSticky
            ' False lets the panel lie over the updated control instead of staying where it is
            ' declared.
            loadingPanel.MinDisplayTime = 300
            loadingPanel.InitialDelayTime = 0
            loadingPanel.Transparency = 1
            Return loadingPanel
        End Function

        Private Function BuildRadPageViewSkin(ctrl As Control) As Control
            Dim pageView As Telerik.Web.UI.RadPageView = CType(ctrl, Telerik.Web.UI.RadPageView)
            pageView.Height = New Unit(100, UnitType.Percentage)
            ' Full height plus class RadPageView; the padded variant below sets neither of these.
            pageView.CssClass = "RadPageView"
            Return pageView
        End Function

        Private Function BuildPageViewPaddedSkin(ctrl As Control) As Control
            Dim pageView As Telerik.Web.UI.RadPageView = CType(ctrl, Telerik.Web.UI.RadPageView)
            ' The class goes in through a raw attribute, not CssClass, and this builder sets no
            ' Height, so a padded page view does not get the 100 percent height of the RadPageView
            ' skin.
            CType(pageView, IAttributeAccessor).SetAttribute("class", "TCAdmin_Padding")
            Return pageView
        End Function

        Private Function BuildWindowManagerSkin(ctrl As Control) As Control
            Dim windowManager As Telerik.Web.UI.RadWindowManager = CType(ctrl, Telerik.Web.UI.RadWindowManager)
            Return windowManager
        End Function

        Private Function BuildRadPanelbarSkin(ctrl As Control) As Control
            Dim panelBar As Telerik.Web.UI.RadPanelBar = CType(ctrl, Telerik.Web.UI.RadPanelBar)
            ' RadPanelbar only stretches to full width and leaves Skin and EnableEmbeddedSkins as
            ' they are; the PanelBar skin further down sets a fixed width and the TCAdmin skin.
            panelBar.Width = New Unit(100, UnitType.Percentage)
            Return panelBar
        End Function

        Private Function BuildRadTabStripSkin(ctrl As Control) As Control
            Dim tabStrip As Telerik.Web.UI.RadTabStrip = CType(ctrl, Telerik.Web.UI.RadTabStrip)
            tabStrip.Skin = "TCAdmin"
            tabStrip.EnableEmbeddedSkins = False
            Return tabStrip
        End Function

        Private Function BuildRadPaneSkin(ctrl As Control) As Control
            Dim pane As Telerik.Web.UI.RadPane = CType(ctrl, Telerik.Web.UI.RadPane)
            ' The pane shares the class TCAdmin_AutoHeight with the splitter skin, so one CSS rule
            ' governs the height of both.
            pane.CssClass = "TCAdmin_AutoHeight"
            Return pane
        End Function

        Private Function BuildRadSplitterSkin(ctrl As Control) As Control
            Dim splitter As Telerik.Web.UI.RadSplitter = CType(ctrl, Telerik.Web.UI.RadSplitter)
            splitter.Skin = "TCAdmin"
            ' Like the other Telerik skins here, the embedded skin is turned off and the TCAdmin
            ' skin is named. The splitter then fills its container in both directions, and the
            ' class TCAdmin_AutoHeight adds the rule it shares with RadPane.
            splitter.EnableEmbeddedSkins = False
            splitter.CssClass = "TCAdmin_AutoHeight"
            splitter.Width = New Unit(100, UnitType.Percentage)
            splitter.Height = New Unit(100, UnitType.Percentage)
            Return splitter
        End Function

        ' Grid
        Private Function BuildGridSkin(ctrl As Control) As Control
            Dim grid As TCAdmin.SDK.Web.UI.RadGrid = CType(ctrl, TCAdmin.SDK.Web.UI.RadGrid)
            ' ImagesPath points the grid at the theme's own grid image folder, the same folder
            ' that holds the export and update icons used by other skins.
            grid.ImagesPath = "~\App_Themes\Default\Controls\Rad\Grid"
            grid.GridLines = GridLines.None
            ' Sorting and column filtering are switched on only in this Grid skin; SimpleGrid
            ' leaves both as the control or page sets them.
            grid.AllowSorting = True
            grid.AllowFilteringByColumn = True
            grid.ShowStatusBar = False
            grid.ShowFooter = False
            grid.Skin = "TCAdmin"
            grid.EnableEmbeddedSkins = False
            Return grid
        End Function

        Private Function BuildSimpleGridSkin(ctrl As Control) As Control
            Dim grid As TCAdmin.SDK.Web.UI.RadGrid = CType(ctrl, TCAdmin.SDK.Web.UI.RadGrid)
            ' Same image path, grid lines, status bar, footer and skin settings as Grid, without
            ' the sorting and filtering switches.
            grid.ImagesPath = "~\App_Themes\Default\Controls\Rad\Grid"
            grid.GridLines = GridLines.None
            grid.ShowStatusBar = False
            grid.ShowFooter = False
            grid.Skin = "TCAdmin"
            grid.EnableEmbeddedSkins = False
            Return grid
        End Function

        Private Function BuildRadSchedulerSkin(ctrl As Control) As Control
            Dim scheduler As Telerik.Web.UI.RadScheduler = CType(ctrl, Telerik.Web.UI.RadScheduler)
            ' The scheduler only takes the TCAdmin skin; its look comes from the linked
            ' Scheduler.css sheet.
            scheduler.Skin = "TCAdmin"
            scheduler.EnableEmbeddedSkins = False
            Return scheduler
        End Function

        Private Function BuildPanelBarSkin(ctrl As Control) As Control
            Dim panelBar As Telerik.Web.UI.RadPanelBar = CType(ctrl, Telerik.Web.UI.RadPanelBar)
            ' The fixed 228-pixel width is the only numeric size among the Telerik skins here; the
            ' other width and height settings are percentages, apart from the 100-pixel numeric
            ' text box.
            panelBar.Width = New Unit(228, UnitType.Pixel)
            panelBar.Skin = "TCAdmin"
            panelBar.EnableEmbeddedSkins = False
            Return panelBar
        End Function

        Private Function BuildRadTreeViewSkin(ctrl As Control) As Control
            Dim treeView As Telerik.Web.UI.RadTreeView = CType(ctrl, Telerik.Web.UI.RadTreeView)
            CType(treeView, IAttributeAccessor).SetAttribute("ExpandDelay", "0")
            CType(treeView, IAttributeAccessor).SetAttribute("RetainScrollPosition", "True")
            CType(treeView, IAttributeAccessor).SetAttribute("LoadingMessagePosition", "AfterNodeText")
            ' The tree view uses the TCAdmin skin with embedded skins off, like the other Telerik
            ' controls, after the three raw attributes above are written.
            treeView.EnableEmbeddedSkins = False
            treeView.Skin = "TCAdmin"
            Return treeView
        End Function

        Private Function BuildRadListBoxSkin(ctrl As Control) As Control
            Dim listBox As Telerik.Web.UI.RadListBox = CType(ctrl, Telerik.Web.UI.RadListBox)
            listBox.EnableEmbeddedSkins = False
            listBox.Skin = "TCAdmin"
            ' width:auto is written as a raw style attribute, while Skin and EnableEmbeddedSkins
            ' are set through their properties as in the other Telerik skins.
            CType(listBox, IAttributeAccessor).SetAttribute("style", "width:auto;")
            Return listBox
        End Function

    End Class

End Namespace
