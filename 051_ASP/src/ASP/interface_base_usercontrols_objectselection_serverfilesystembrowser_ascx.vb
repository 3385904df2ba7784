' Builds a server file-system browser user control from a client script block, an Ajax manager
' proxy and a header panel. The panel holds a hidden selected-value field, a tab toolbar, a
' show-hidden check box and a tree view. The script ties tree clicks to the other controls: a
' single click copies the node's value into the hidden field, and a double click clicks the
' toolbar's save button. Custom render methods replace default child rendering, placing panel
' children in divs by index and leaving out the check box when DisableHiddenFiles returns true.
Namespace ASP
Public Class interface_base_usercontrols_objectselection_serverfilesystembrowser_ascx
    Inherits Web.Base.ServerFileSystemBrowser
    Private Shared __initialized As Boolean
    
    Private Shared __stringResource As Object
    
    Protected ReadOnly Property Profile() As System.Web.Profile.DefaultProfile
        Get
            Return CType(Me.Context.Profile, System.Web.Profile.DefaultProfile)
        End Get
    End Property
    
    Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
        Get
            Return False
        End Get
    End Property
    
    Protected ReadOnly Property ApplicationInstance() As global_asax
        Get
            Return CType(Me.Context.ApplicationInstance, global_asax)
        End Get
    End Property
    
    Private Function BuildControlRadScriptBlock1() As Telerik.Web.UI.RadScriptBlock
        Dim __ctrl As Telerik.Web.UI.RadScriptBlock
        __ctrl = New Telerik.Web.UI.RadScriptBlock()
        Me.RadScriptBlock1 = __ctrl
        __ctrl.ID = "RadScriptBlock1"
        ' The delegate writes only script text and renders no child controls.
        __ctrl.SetRenderMethodDelegate(AddressOf Me.__RenderRadScriptBlock1)
        Return __ctrl
    End Function
    
    Private Sub __RenderRadScriptBlock1(ByVal __w As System.Web.UI.HtmlTextWriter, ByVal parameterContainer As System.Web.UI.Control)
        __w.Write(vbCrLf & "<script type=""text/javascript"">" & vbCrLf & _
                "function BeforeClientDoubleClickHandler(node)" & vbCrLf & _
                "{" & vbCrLf & _
                "    $get('")
        ' BeforeClientDoubleClickHandler clicks the save button found by its ClientID and returns
        ' false.
        __w.Write(Me.TabToolBar1.ButtonSave.ClientID)
        __w.Write("').click();" & vbCrLf & _
                "    return false;" & vbCrLf & _
                "}" & vbCrLf & vbCrLf & _
                "function BeforeClientClickHandler(node)" & vbCrLf & _
                "{" & vbCrLf & _
                "    if(node.Parent)" & vbCrLf & _
                "        $get('")
        ' BeforeClientClickHandler stores node.Value in the hidden field when the node has a
        ' Parent, and empties the field for a node without one, so clicking a top-level node
        ' leaves no value.
        __w.Write(Me.HiddenFieldSelectedValue.ClientID)
        __w.Write("').value=node.Value;" & vbCrLf & _
                "    else" & vbCrLf & _
                "        $get('")
        __w.Write(Me.HiddenFieldSelectedValue.ClientID)
        ' GetRadWindow is not defined in this block, so it must exist on the page for the closing
        ' line to run; that line sets scrolling to no on the window's content frame.
        __w.Write("').value="""";" & vbCrLf & _
                "}" & vbCrLf & vbCrLf & _
                "GetRadWindow().get_contentFrame().scrolling = ""no"";" & vbCrLf & _
                "</script>" & vbCrLf)
    End Sub
    
    Private Function BuildControlRadAjaxManager1() As Telerik.Web.UI.RadAjaxManagerProxy
        Dim __ctrl As Telerik.Web.UI.RadAjaxManagerProxy
        __ctrl = New Telerik.Web.UI.RadAjaxManagerProxy()
        Me.RadAjaxManager1 = __ctrl
        __ctrl.ID = "RadAjaxManager1"
        Return __ctrl
    End Function
    
    Private Function BuildControlHiddenFieldSelectedValue() As TCAdmin.SDK.Web.UI.HiddenField
        Dim __ctrl As TCAdmin.SDK.Web.UI.HiddenField
        __ctrl = New TCAdmin.SDK.Web.UI.HiddenField()
        Me.HiddenFieldSelectedValue = __ctrl
        __ctrl.ID = "HiddenFieldSelectedValue"
        Return __ctrl
    End Function
    
    Private Function BuildControlTabToolBar1() As interface_base_usercontrols_tabtoolbar_ascx
        Dim __ctrl As interface_base_usercontrols_tabtoolbar_ascx
        __ctrl = New interface_base_usercontrols_tabtoolbar_ascx()
        ' The field is typed as the base TabToolBar, so the new instance is stored through a cast.
        Me.TabToolBar1 = CType(__ctrl, Web.Base.TabToolBar)
        ' The toolbar is created with New rather than loaded from markup, so it is initialized
        ' against the page here before its properties are set.
        __ctrl.InitializeAsUserControl(Me.Page)
        __ctrl.ID = "TabToolBar1"
        ' MessageOnNewRow is passed through IAttributeAccessor, which gives the toolbar this name
        ' and string value as an attribute.
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("MessageOnNewRow", "true")
        CType(__ctrl, Web.Base.TabToolBar).DisableBottomBorder = False
        CType(__ctrl, Web.Base.TabToolBar).DisableLeftBorder = True
        CType(__ctrl, Web.Base.TabToolBar).DisableRightBorder = True
        Return __ctrl
    End Function
    
    Private Function BuildControlCheckBoxShowHidden() As TCAdmin.SDK.Web.UI.CheckBox
        Dim __ctrl As TCAdmin.SDK.Web.UI.CheckBox
        __ctrl = New TCAdmin.SDK.Web.UI.CheckBox()
        Me.CheckBoxShowHidden = __ctrl
        __ctrl.SkinID = "CheckBox"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "CheckBoxShowHidden"
        ' AutoPostBack makes every toggle of the check box post the page back.
        __ctrl.AutoPostBack = True
        Return __ctrl
    End Function
    
    Private Function BuildControlt() As Telerik.Web.UI.RadTreeView
        Dim __ctrl As Telerik.Web.UI.RadTreeView
        __ctrl = New Telerik.Web.UI.RadTreeView()
        Me.t = __ctrl
        __ctrl.SkinID = "RadTreeView"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "t"
        ' These attribute values name the script functions written by __RenderRadScriptBlock1, and
        ' renaming either side breaks the link between them.
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("BeforeClientDoubleClick", "BeforeClientDoubleClickHandler")
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("BeforeClientClick", "BeforeClientClickHandler")
        Return __ctrl
    End Function
    
    Private Function BuildControlPanelContainer() As TCAdmin.SDK.Web.UI.Panel
        Dim __ctrl As TCAdmin.SDK.Web.UI.Panel
        __ctrl = New TCAdmin.SDK.Web.UI.Panel()
        Me.PanelContainer = __ctrl
        __ctrl.SkinID = "Panel"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "PanelContainer"
        __ctrl.IsHeaderContainer = True
        Dim __ctrl1 As TCAdmin.SDK.Web.UI.HiddenField
        __ctrl1 = Me.BuildControlHiddenFieldSelectedValue
        Dim __ctrl2 As interface_base_usercontrols_tabtoolbar_ascx
        Dim __ctrl3 As TCAdmin.SDK.Web.UI.CheckBox
        Dim __ctrl4 As Telerik.Web.UI.RadTreeView
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        ' Children are added as hidden field, toolbar, check box and tree, giving indexes 0 to 3
        ' that __RenderPanelContainer reads by number. Changing this order changes the rendered
        ' layout.
        __parser.AddParsedSubObject(__ctrl1)
        __ctrl2 = Me.BuildControlTabToolBar1
        __parser.AddParsedSubObject(__ctrl2)
        __ctrl3 = Me.BuildControlCheckBoxShowHidden
        __parser.AddParsedSubObject(__ctrl3)
        __ctrl4 = Me.BuildControlt
        __parser.AddParsedSubObject(__ctrl4)
        __ctrl.SetRenderMethodDelegate(AddressOf Me.__RenderPanelContainer)
        Return __ctrl
    End Function
    
    Private Sub __RenderPanelContainer(ByVal __w As System.Web.UI.HtmlTextWriter, ByVal parameterContainer As System.Web.UI.Control)
        __w.Write(vbCrLf & "<div style=""padding-bottom:5px;"">" & vbCrLf & "    ")
        parameterContainer.Controls(0).RenderControl(__w)
        __w.Write(vbCrLf & "    ")
        parameterContainer.Controls(1).RenderControl(__w)
        __w.Write(vbCrLf)
        ' The check box stays in the control tree either way; only its rendering depends on
        ' DisableHiddenFiles.
        If Not Me.DisableHiddenFiles() Then
            parameterContainer.Controls(2).RenderControl(__w)
            __w.Write(vbCrLf)
        End If
        ' The tree view is placed alone in a second, block-displayed div.
        __w.Write(vbCrLf & "</div>" & vbCrLf & "<div style=""display:block;"">" & vbCrLf & "    ")
        parameterContainer.Controls(3).RenderControl(__w)
        __w.Write(vbCrLf & "</div>" & vbCrLf)
    End Sub
    
    Private Sub BuildControlTree(ByVal __ctrl As interface_base_usercontrols_objectselection_serverfilesystembrowser_ascx)
        Dim __ctrl1 As Telerik.Web.UI.RadScriptBlock
        __ctrl1 = Me.BuildControlRadScriptBlock1
        Dim __ctrl2 As Telerik.Web.UI.RadAjaxManagerProxy
        Dim __ctrl3 As TCAdmin.SDK.Web.UI.Panel
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        ' Top-level order is script block, line break, Ajax proxy, line break, panel, line break.
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf))
        __ctrl2 = Me.BuildControlRadAjaxManager1
        __parser.AddParsedSubObject(__ctrl2)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf))
        __ctrl3 = Me.BuildControlPanelContainer
        __parser.AddParsedSubObject(__ctrl3)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf))
    End Sub
    
    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize()
        ' The pointer is set before building the tree, although this control's render methods
        ' write only literal text and read nothing from the resource.
        Me.SetStringResourcePointer(__stringResource, 0)
        Me.BuildControlTree(Me)
    End Sub
    
    Public Sub New()
        MyBase.New()
        Me.AppRelativeVirtualPath = "~/Interface/Base/UserControls/ObjectSelection/ServerFileSystemBrowser.ascx"
        ' The resource is loaded on the first construction and shared by all later instances.
        If Not __initialized Then
            __stringResource = Me.ReadStringResource()
            __initialized = True
        End If
    End Sub
End Class
End Namespace
