Imports System.Web.UI
Imports System.Web.UI.WebControls

Namespace ASP

    <System.Runtime.CompilerServices.CompilerGlobalScope()>
    Public Class interface_base_usercontrols_dynamicforms_formbuilder_ascx
        Inherits Global.Web.Base.FormBuilder

        Private Shared __initialized As Boolean
        Private Shared __stringResource As Object

        <System.Diagnostics.DebuggerNonUserCode()>
        Public Sub New()
            Me.AppRelativeVirtualPath = "~/Interface/Base/UserControls/DynamicForms/FormBuilder.ascx"
            If Not __initialized Then
                __stringResource = Me.ReadStringResource()
                __initialized = True
            End If
        End Sub

        Protected ReadOnly Property Profile() As Global.System.Web.Profile.DefaultProfile
            Get
                Dim result As Global.System.Web.Profile.DefaultProfile = CType(Me.Context.Profile, Global.System.Web.Profile.DefaultProfile)
                Return result
            End Get
        End Property

        Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
            Get
                Dim result As Boolean = False
                Return result
            End Get
        End Property

        Protected ReadOnly Property ApplicationInstance() As Global.ASP.global_asax
            Get
                Dim result As Global.ASP.global_asax = CType(Me.Context.ApplicationInstance, Global.ASP.global_asax)
                Return result
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRadCodeBlock1() As Global.Telerik.Web.UI.RadCodeBlock
            Dim codeBlock As New Global.Telerik.Web.UI.RadCodeBlock()
            RadCodeBlock1 = codeBlock
            codeBlock.ID = "RadCodeBlock1"
            codeBlock.SetRenderMethodDelegate(New RenderMethod(AddressOf __RenderRadCodeBlock1))
            Return codeBlock
        End Function

        Private Sub __RenderRadCodeBlock1(ByVal __w As HtmlTextWriter, ByVal parameterContainer As Control)
            __w.Write(vbCrLf & "<script type=""text/javascript"">" & vbCrLf & "    function ")
            __w.Write(Me.ClientID)
            __w.Write("ResizeSplitter() {" & vbCrLf & "        TCAdmin.LayoutManager.resizeSplitter('")
            __w.Write(RadSplitter1.ClientID)
            __w.Write("');" & vbCrLf & "        TCAdmin.LayoutManager.resizeHeaders(true);" & vbCrLf & "    }" & vbCrLf & "    " & vbCrLf & "    function ")
            __w.Write(Me.ClientID)
            __w.Write("Resize(){" & vbCrLf & "        " & vbCrLf & "        TCAdmin.LayoutManager.resizeSplitter('")
            __w.Write(RadSplitter1.ClientID)
            __w.Write("');" & vbCrLf & "    }" & vbCrLf & vbCrLf & "    function formBuilderPageInit() {" & vbCrLf & "        TCAdmin.LayoutManager.showPageLoadingCover(""body"");" & vbCrLf & "        TCAdmin.LayoutManager.addHeaderResizeScript(")
            __w.Write(Me.ClientID)
            __w.Write("Resize);" & vbCrLf & "    }" & vbCrLf & "    if(window.FullScreenMode){" & vbCrLf & "        formBuilderPageInit();" & vbCrLf & "    }" & vbCrLf & "</script>" & vbCrLf)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control3() As Global.Telerik.Web.UI.RadTreeNode
            Dim node As New Global.Telerik.Web.UI.RadTreeNode()
            node.ApplyStyleSheetSkin(Me.Page)
            node.AllowDrag = False
            node.Selected = True
            node.Text = "New Item"
            node.Value = "__NewItem"
            Return node
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control2(ByVal __ctrl As Global.Telerik.Web.UI.RadTreeNodeCollection)
            Dim node As Global.Telerik.Web.UI.RadTreeNode = __BuildControl__control3()
            __ctrl.Add(node)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRadTreeViewItems() As Global.Telerik.Web.UI.RadTreeView
            Dim treeView As New Global.Telerik.Web.UI.RadTreeView()
            RadTreeViewItems = treeView
            treeView.SkinID = "RadTreeView"
            treeView.ApplyStyleSheetSkin(Me.Page)
            treeView.ID = "RadTreeViewItems"
            CType(treeView, IAttributeAccessor).SetAttribute("AutoPostBack", "True")
            treeView.EnableDragAndDrop = True
            treeView.EnableDragAndDropBetweenNodes = True
            __BuildControl__control2(treeView.Nodes)
            Return treeView
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRadPaneLeft() As Global.Telerik.Web.UI.RadPane
            Dim pane As New Global.Telerik.Web.UI.RadPane()
            RadPaneLeft = pane
            pane.SkinID = "RadPane"
            pane.ApplyStyleSheetSkin(Me.Page)
            pane.ID = "RadPaneLeft"
            Dim treeView As Global.Telerik.Web.UI.RadTreeView
            Dim parser As IParserAccessor
            Dim width As New Unit(200.0R, UnitType.Pixel)
            pane.Width = width
            parser = pane
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            treeView = __BuildControlRadTreeViewItems()
            parser.AddParsedSubObject(treeView)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
            Return pane
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRadSplitBar1() As Global.Telerik.Web.UI.RadSplitBar
            Dim splitBar As New Global.Telerik.Web.UI.RadSplitBar()
            RadSplitBar1 = splitBar
            splitBar.ApplyStyleSheetSkin(Me.Page)
            splitBar.ID = "RadSplitBar1"
            splitBar.CollapseMode = Global.Telerik.Web.UI.SplitBarCollapseMode.Backward
            Return splitBar
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlTabToolBar1() As interface_base_usercontrols_tabtoolbar_ascx
            Dim toolBar As New interface_base_usercontrols_tabtoolbar_ascx()
            TabToolBar1 = toolBar
            toolBar.InitializeAsUserControl(Me.Page)
            toolBar.ID = "TabToolBar1"
            Return toolBar
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLabelItemType() As Global.TCAdmin.SDK.Web.UI.Label
            Dim label As New Global.TCAdmin.SDK.Web.UI.Label()
            LabelItemType = label
            label.SkinID = "Label"
            label.ApplyStyleSheetSkin(Me.Page)
            label.ID = "LabelItemType"
            label.EnableViewState = False
            label.Text = "Item Type:"
            Return label
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlDropDownListItemType() As Global.TCAdmin.SDK.Web.UI.DropDownList
            Dim dropDown As New Global.TCAdmin.SDK.Web.UI.DropDownList()
            DropDownListItemType = dropDown
            dropDown.SkinID = "DropDownList"
            dropDown.ApplyStyleSheetSkin(Me.Page)
            dropDown.ID = "DropDownListItemType"
            dropDown.AutoPostBack = True
            dropDown.EnumAssembly = "TCAdmin.SDK"
            dropDown.EnumType = "TCAdmin.SDK.Resources.Objects.DynamicFormItemType"
            dropDown.ToolTip = "Select the type of item you want to create."
            Return dropDown
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLabelVariable() As Global.TCAdmin.SDK.Web.UI.Label
            Dim label As New Global.TCAdmin.SDK.Web.UI.Label()
            LabelVariable = label
            label.SkinID = "Label"
            label.ApplyStyleSheetSkin(Me.Page)
            label.ID = "LabelVariable"
            label.EnableViewState = False
            label.Text = "Variable:"
            Return label
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlDropDownListVariable() As Global.TCAdmin.SDK.Web.UI.DropDownList
            Dim dropDown As New Global.TCAdmin.SDK.Web.UI.DropDownList()
            DropDownListVariable = dropDown
            dropDown.SkinID = "DropDownList"
            dropDown.ApplyStyleSheetSkin(Me.Page)
            dropDown.ID = "DropDownListVariable"
            dropDown.EnableViewState = True
            dropDown.ToolTip = "The variable that will be replaced by this item."
            Return dropDown
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlDropDownListRepeaterVariable() As Global.TCAdmin.SDK.Web.UI.DropDownList
            Dim dropDown As New Global.TCAdmin.SDK.Web.UI.DropDownList()
            DropDownListRepeaterVariable = dropDown
            dropDown.SkinID = "DropDownList"
            dropDown.ApplyStyleSheetSkin(Me.Page)
            dropDown.ID = "DropDownListRepeaterVariable"
            dropDown.EnableViewState = True
            dropDown.Visible = False
            dropDown.ToolTip = "The variable that will be replaced by this item."
            Return dropDown
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlCheckBoxRequired() As Global.TCAdmin.SDK.Web.UI.CheckBox
            Dim checkBox As New Global.TCAdmin.SDK.Web.UI.CheckBox()
            CheckBoxRequired = checkBox
            checkBox.SkinID = "CheckBox"
            checkBox.ApplyStyleSheetSkin(Me.Page)
            checkBox.ID = "CheckBoxRequired"
            checkBox.Text = "Value is required"
            checkBox.ToolTip = "Specify if the value is required."
            Return checkBox
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLabelRequiredMessage() As Global.TCAdmin.SDK.Web.UI.Label
            Dim label As New Global.TCAdmin.SDK.Web.UI.Label()
            LabelRequiredMessage = label
            label.SkinID = "Label"
            label.ApplyStyleSheetSkin(Me.Page)
            label.ID = "LabelRequiredMessage"
            label.EnableViewState = False
            label.Text = "Required Message:"
            Return label
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlTextBoxRequiredMessage() As Global.TCAdmin.SDK.Web.UI.TextBox
            Dim textBox As New Global.TCAdmin.SDK.Web.UI.TextBox()
            TextBoxRequiredMessage = textBox
            textBox.SkinID = "TextBox"
            textBox.ApplyStyleSheetSkin(Me.Page)
            textBox.ID = "TextBoxRequiredMessage"
            textBox.DefaultFocus = True
            textBox.MaxLength = 255
            textBox.ToolTip = "The message shown when the value is required and no value was entered."
            Return textBox
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlPlaceHolderVariableInfo() As Global.TCAdmin.SDK.Web.UI.PlaceHolder
            Dim placeHolder As New Global.TCAdmin.SDK.Web.UI.PlaceHolder()
            PlaceHolderVariableInfo = placeHolder
            placeHolder.ID = "PlaceHolderVariableInfo"
            Dim labelVariableControl As Global.TCAdmin.SDK.Web.UI.Label
            Dim dropDownVariable, dropDownRepeater As Global.TCAdmin.SDK.Web.UI.DropDownList
            Dim checkBoxRequiredControl As Global.TCAdmin.SDK.Web.UI.CheckBox
            Dim labelMessage As Global.TCAdmin.SDK.Web.UI.Label
            Dim textBoxMessage As Global.TCAdmin.SDK.Web.UI.TextBox
            Dim parser As IParserAccessor = placeHolder
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            <tr>" & vbCrLf & "                                <td class=""FieldName"">" & vbCrLf & "                                    "))
            labelVariableControl = __BuildControlLabelVariable()
            parser.AddParsedSubObject(labelVariableControl)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                </td>" & vbCrLf & "                                <td class=""FieldValue"">" & vbCrLf & "                                    "))
            dropDownVariable = __BuildControlDropDownListVariable()
            parser.AddParsedSubObject(dropDownVariable)
            dropDownRepeater = __BuildControlDropDownListRepeaterVariable()
            parser.AddParsedSubObject(dropDownRepeater)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(0, 302, True))
            checkBoxRequiredControl = __BuildControlCheckBoxRequired()
            parser.AddParsedSubObject(checkBoxRequiredControl)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                </td>" & vbCrLf & "                            </tr>" & vbCrLf & "                            <tr>" & vbCrLf & "                                <td class=""FieldName"">" & vbCrLf & "                                    "))
            labelMessage = __BuildControlLabelRequiredMessage()
            parser.AddParsedSubObject(labelMessage)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                </td>" & vbCrLf & "                                <td class=""FieldValue"">" & vbCrLf & "                                    "))
            textBoxMessage = __BuildControlTextBoxRequiredMessage()
            parser.AddParsedSubObject(textBoxMessage)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                </td>" & vbCrLf & "                            </tr>" & vbCrLf))
            Return placeHolder
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLabelParentVariable() As Global.TCAdmin.SDK.Web.UI.Label
            Dim label As New Global.TCAdmin.SDK.Web.UI.Label()
            LabelParentVariable = label
            label.SkinID = "Label"
            label.ApplyStyleSheetSkin(Me.Page)
            label.ID = "LabelParentVariable"
            label.EnableViewState = False
            label.Text = "Parent Variable:"
            Return label
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlDropDownListParentVariable() As Global.TCAdmin.SDK.Web.UI.DropDownList
            Dim dropDown As New Global.TCAdmin.SDK.Web.UI.DropDownList()
            DropDownListParentVariable = dropDown
            dropDown.SkinID = "DropDownList"
            dropDown.ApplyStyleSheetSkin(Me.Page)
            dropDown.ID = "DropDownListParentVariable"
            dropDown.EnableViewState = True
            dropDown.ToolTip = "This item's parent variable."
            Return dropDown
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLabelParentVariableValue() As Global.TCAdmin.SDK.Web.UI.Label
            Dim label As New Global.TCAdmin.SDK.Web.UI.Label()
            LabelParentVariableValue = label
            label.SkinID = "Label"
            label.ApplyStyleSheetSkin(Me.Page)
            label.ID = "LabelParentVariableValue"
            label.EnableViewState = False
            label.Text = "Parent Value:"
            Return label
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlTextBoxParentVariableValue() As Global.TCAdmin.SDK.Web.UI.TextBox
            Dim textBox As New Global.TCAdmin.SDK.Web.UI.TextBox()
            TextBoxParentVariableValue = textBox
            textBox.SkinID = "TextArea"
            textBox.ApplyStyleSheetSkin(Me.Page)
            textBox.ID = "TextBoxParentVariableValue"
            textBox.MaxLength = 255
            textBox.TextMode = TextBoxMode.MultiLine
            textBox.ToolTip = "The value of the parent variable. This item will only be visible if the parent variable has this value."
            Return textBox
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlPlaceHolderParentVariableInfo() As Global.TCAdmin.SDK.Web.UI.PlaceHolder
            Dim placeHolder As New Global.TCAdmin.SDK.Web.UI.PlaceHolder()
            PlaceHolderParentVariableInfo = placeHolder
            placeHolder.ID = "PlaceHolderParentVariableInfo"
            Dim labelParent As Global.TCAdmin.SDK.Web.UI.Label
            Dim dropDownParent As Global.TCAdmin.SDK.Web.UI.DropDownList
            Dim labelParentValue As Global.TCAdmin.SDK.Web.UI.Label
            Dim textBoxParentValue As Global.TCAdmin.SDK.Web.UI.TextBox
            Dim parser As IParserAccessor = placeHolder
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            <tr>" & vbCrLf & "                                <td class=""FieldName"">" & vbCrLf & "                                    "))
            labelParent = __BuildControlLabelParentVariable()
            parser.AddParsedSubObject(labelParent)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                </td>" & vbCrLf & "                                <td class=""FieldValue"">" & vbCrLf & "                                    "))
            dropDownParent = __BuildControlDropDownListParentVariable()
            parser.AddParsedSubObject(dropDownParent)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                </td>" & vbCrLf & "                            </tr>" & vbCrLf & "                            <tr>" & vbCrLf & "                                <td class=""FieldName Top"">" & vbCrLf & "                                    "))
            labelParentValue = __BuildControlLabelParentVariableValue()
            parser.AddParsedSubObject(labelParentValue)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                </td>" & vbCrLf & "                                <td class=""FieldValue"">" & vbCrLf & "                                    "))
            textBoxParentValue = __BuildControlTextBoxParentVariableValue()
            parser.AddParsedSubObject(textBoxParentValue)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                </td>" & vbCrLf & "                            </tr>" & vbCrLf))
            Return placeHolder
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLabelItemLabel() As Global.TCAdmin.SDK.Web.UI.Label
            Dim label As New Global.TCAdmin.SDK.Web.UI.Label()
            LabelItemLabel = label
            label.SkinID = "Label"
            label.ApplyStyleSheetSkin(Me.Page)
            label.ID = "LabelItemLabel"
            label.EnableViewState = False
            label.Text = "Label:"
            Return label
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlTextBoxLabel() As Global.TCAdmin.SDK.Web.UI.TextBox
            Dim textBox As New Global.TCAdmin.SDK.Web.UI.TextBox()
            TextBoxLabel = textBox
            textBox.SkinID = "TextBox"
            textBox.ApplyStyleSheetSkin(Me.Page)
            textBox.ID = "TextBoxLabel"
            textBox.DefaultFocus = True
            textBox.MaxLength = 255
            textBox.ToolTip = "The text shown as a label for this item."
            Return textBox
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLabelDescription() As Global.TCAdmin.SDK.Web.UI.Label
            Dim label As New Global.TCAdmin.SDK.Web.UI.Label()
            LabelDescription = label
            label.SkinID = "Label"
            label.ApplyStyleSheetSkin(Me.Page)
            label.ID = "LabelDescription"
            label.EnableViewState = False
            label.Text = "Description:"
            Return label
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlTextBoxDescription() As Global.TCAdmin.SDK.Web.UI.TextBox
            Dim textBox As New Global.TCAdmin.SDK.Web.UI.TextBox()
            TextBoxDescription = textBox
            textBox.SkinID = "TextArea"
            textBox.ApplyStyleSheetSkin(Me.Page)
            textBox.ID = "TextBoxDescription"
            textBox.MaxLength = 255
            textBox.TextMode = TextBoxMode.MultiLine
            textBox.ToolTip = "The text that is shown to the user to describe this item. HTML is allowed."
            Return textBox
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlPlaceHolderLabelAndDescription() As Global.TCAdmin.SDK.Web.UI.PlaceHolder
            Dim placeHolder As New Global.TCAdmin.SDK.Web.UI.PlaceHolder()
            PlaceHolderLabelAndDescription = placeHolder
            placeHolder.ID = "PlaceHolderLabelAndDescription"
            Dim labelItem As Global.TCAdmin.SDK.Web.UI.Label
            Dim textBoxItemLabel As Global.TCAdmin.SDK.Web.UI.TextBox
            Dim labelDescriptionControl As Global.TCAdmin.SDK.Web.UI.Label
            Dim textBoxDescriptionControl As Global.TCAdmin.SDK.Web.UI.TextBox
            Dim parser As IParserAccessor = placeHolder
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            <tr>" & vbCrLf & "                                <td class=""FieldName"">" & vbCrLf & "                                    "))
            labelItem = __BuildControlLabelItemLabel()
            parser.AddParsedSubObject(labelItem)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                </td>" & vbCrLf & "                                <td class=""FieldValue"">" & vbCrLf & "                                    "))
            textBoxItemLabel = __BuildControlTextBoxLabel()
            parser.AddParsedSubObject(textBoxItemLabel)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                </td>" & vbCrLf & "                            </tr>" & vbCrLf & "                            <tr>" & vbCrLf & "                                <td class=""FieldName Top"">" & vbCrLf & "                                    "))
            labelDescriptionControl = __BuildControlLabelDescription()
            parser.AddParsedSubObject(labelDescriptionControl)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                </td>" & vbCrLf & "                                <td class=""FieldValue"">" & vbCrLf & "                                    "))
            textBoxDescriptionControl = __BuildControlTextBoxDescription()
            parser.AddParsedSubObject(textBoxDescriptionControl)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                </td>" & vbCrLf & "                            </tr>" & vbCrLf))
            Return placeHolder
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlPlaceHolderItemConfig() As Global.TCAdmin.SDK.Web.UI.PlaceHolder
            Dim placeHolder As New Global.TCAdmin.SDK.Web.UI.PlaceHolder()
            PlaceHolderItemConfig = placeHolder
            placeHolder.ID = "PlaceHolderItemConfig"
            placeHolder.EnableViewState = False
            Return placeHolder
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlPanelItemInfo() As Global.TCAdmin.SDK.Web.UI.Panel
            Dim panel As New Global.TCAdmin.SDK.Web.UI.Panel()
            PanelItemInfo = panel
            panel.ApplyStyleSheetSkin(Me.Page)
            panel.ID = "PanelItemInfo"
            Dim labelType As Global.TCAdmin.SDK.Web.UI.Label
            Dim dropDownType As Global.TCAdmin.SDK.Web.UI.DropDownList
            Dim variableInfo, parentVariableInfo, labelAndDescription, itemConfig As Global.TCAdmin.SDK.Web.UI.PlaceHolder
            Dim parser As IParserAccessor = panel
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(302, 407, True))
            labelType = __BuildControlLabelItemType()
            parser.AddParsedSubObject(labelType)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                </td>" & vbCrLf & "                                <td class=""FieldValue"">" & vbCrLf & "                                    "))
            dropDownType = __BuildControlDropDownListItemType()
            parser.AddParsedSubObject(dropDownType)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                </td>" & vbCrLf & "                            </tr>" & vbCrLf))
            variableInfo = __BuildControlPlaceHolderVariableInfo()
            parser.AddParsedSubObject(variableInfo)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf))
            parentVariableInfo = __BuildControlPlaceHolderParentVariableInfo()
            parser.AddParsedSubObject(parentVariableInfo)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf))
            labelAndDescription = __BuildControlPlaceHolderLabelAndDescription()
            parser.AddParsedSubObject(labelAndDescription)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
            itemConfig = __BuildControlPlaceHolderItemConfig()
            parser.AddParsedSubObject(itemConfig)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            <tr>" & vbCrLf & "                                <td class=""TCAdmin_VerticalSpacer"" colspan=""2"">" & vbCrLf & "                                </td>" & vbCrLf & "                            </tr>" & vbCrLf & "                        </table>" & vbCrLf & "                    "))
            Return panel
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlPanelWrapper() As Global.TCAdmin.SDK.Web.UI.Panel
            Dim panel As New Global.TCAdmin.SDK.Web.UI.Panel()
            PanelWrapper = panel
            panel.ApplyStyleSheetSkin(Me.Page)
            panel.ID = "PanelWrapper"
            Dim itemInfo As Global.TCAdmin.SDK.Web.UI.Panel
            Dim parser As IParserAccessor = panel
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    <!-- General -->" & vbCrLf & "                    "))
            itemInfo = __BuildControlPanelItemInfo()
            parser.AddParsedSubObject(itemInfo)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                "))
            Return panel
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlPanelContainer() As Global.TCAdmin.SDK.Web.UI.Panel
            Dim panel As New Global.TCAdmin.SDK.Web.UI.Panel()
            PanelContainer = panel
            panel.SkinID = "Panel"
            panel.ApplyStyleSheetSkin(Me.Page)
            panel.ID = "PanelContainer"
            panel.IsHeaderContainer = True
            Dim toolBar As interface_base_usercontrols_tabtoolbar_ascx
            Dim wrapper As Global.TCAdmin.SDK.Web.UI.Panel
            Dim parser As IParserAccessor = panel
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            <div>" & vbCrLf & "                "))
            toolBar = __BuildControlTabToolBar1()
            parser.AddParsedSubObject(toolBar)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            </div>" & vbCrLf & "            <div>" & vbCrLf & "                "))
            wrapper = __BuildControlPanelWrapper()
            parser.AddParsedSubObject(wrapper)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            </div>" & vbCrLf & "        "))
            Return panel
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRadPaneRight() As Global.Telerik.Web.UI.RadPane
            Dim pane As New Global.Telerik.Web.UI.RadPane()
            RadPaneRight = pane
            pane.SkinID = "RadPane"
            pane.ApplyStyleSheetSkin(Me.Page)
            pane.ID = "RadPaneRight"
            Dim container As Global.TCAdmin.SDK.Web.UI.Panel
            Dim parser As IParserAccessor = pane
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            container = __BuildControlPanelContainer()
            parser.AddParsedSubObject(container)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
            Return pane
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRadSplitter1() As Global.Telerik.Web.UI.RadSplitter
            Dim splitter As New Global.Telerik.Web.UI.RadSplitter()
            RadSplitter1 = splitter
            splitter.SkinID = "RadSplitter"
            splitter.ApplyStyleSheetSkin(Me.Page)
            splitter.ID = "RadSplitter1"
            splitter.BorderSize = 0
            splitter.Orientation = Orientation.Vertical
            splitter.VisibleDuringInit = False
            splitter.PanesBorderSize = 0
            Dim leftPane As Global.Telerik.Web.UI.RadPane
            Dim splitBar As Global.Telerik.Web.UI.RadSplitBar
            Dim rightPane As Global.Telerik.Web.UI.RadPane
            Dim parser As IParserAccessor = splitter
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
            leftPane = __BuildControlRadPaneLeft()
            parser.AddParsedSubObject(leftPane)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
            splitBar = __BuildControlRadSplitBar1()
            parser.AddParsedSubObject(splitBar)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
            rightPane = __BuildControlRadPaneRight()
            parser.AddParsedSubObject(rightPane)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf))
            Return splitter
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControlTree(ByVal __ctrl As interface_base_usercontrols_dynamicforms_formbuilder_ascx)
            Dim codeBlock As Global.Telerik.Web.UI.RadCodeBlock = __BuildControlRadCodeBlock1()
            Dim splitter As Global.Telerik.Web.UI.RadSplitter
            Dim parser As IParserAccessor = __ctrl
            parser.AddParsedSubObject(codeBlock)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf))
            splitter = __BuildControlRadSplitter1()
            parser.AddParsedSubObject(splitter)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Protected Overrides Sub FrameworkInitialize()
            MyBase.FrameworkInitialize()
            Me.SetStringResourcePointer(__stringResource, 0)
            __BuildControlTree(Me)
        End Sub
    End Class
End Namespace
