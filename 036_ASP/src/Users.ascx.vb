' Builds a user control with three children and custom rendering. The children are an AJAX manager
' proxy, a drop-down list bound to UserName text and UserId values, and a "Show all users" check
' box that posts back when toggled. __BuildControlTree adds the children in a fixed order and
' registers __Render__control1, which renders them by index and then writes two script functions.
' The first script function copies the check box state into the combo's request data. The second
' empties and closes the combo.
Namespace ASP
    <System.Runtime.CompilerServices.CompilerGlobalScope()>
    Public Class interface_base_usercontrols_objectselection_users_ascx
        Inherits Web.Base.Users2

        Private Shared __initialized As Boolean

        <System.Diagnostics.DebuggerNonUserCode()>
        Public Sub New()
            MyBase.New()
            Me.AppRelativeVirtualPath = "~/Interface/Base/UserControls/ObjectSelection/Users.ascx"
            If Not __initialized Then
                __initialized = True
            End If
        End Sub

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

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRadAjaxManagerProxy1() As Telerik.Web.UI.RadAjaxManagerProxy
            Dim proxy As Telerik.Web.UI.RadAjaxManagerProxy = New Telerik.Web.UI.RadAjaxManagerProxy()
            ' Assigned to the inherited field so base-class code can reach the same instance that
            ' is added to the tree.
            RadAjaxManagerProxy1 = proxy
            proxy.ID = "RadAjaxManagerProxy1"
            Return proxy
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlAdvancedDropDownList1() As interface_base_usercontrols_objectselection_advanceddropdownlist_ascx
            Dim dropDown As interface_base_usercontrols_objectselection_advanceddropdownlist_ascx = New interface_base_usercontrols_objectselection_advanceddropdownlist_ascx()
            AdvancedDropDownList1 = dropDown
            dropDown.InitializeAsUserControl(Me.Page)
            dropDown.ID = "AdvancedDropDownList1"
            dropDown.DataTextField = "UserName"
            ' Only the bound fields are set here; AutoDataBind, LoadOnDemand and the textbox-click
            ' option keep the list's own defaults, unlike the role and server lists.
            dropDown.DataValueField = "UserId"
            Return dropDown
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlCheckBoxShowAllUsers() As TCAdmin.SDK.Web.UI.CheckBox
            Dim checkBox As TCAdmin.SDK.Web.UI.CheckBox = New TCAdmin.SDK.Web.UI.CheckBox()
            CheckBoxShowAllUsers = checkBox
            checkBox.SkinID = "CheckBox"
            ' The skin is applied before ID, Text and AutoPostBack are set, so those explicit
            ' values override anything the skin supplies.
            checkBox.ApplyStyleSheetSkin(Me.Page)
            checkBox.ID = "CheckBoxShowAllUsers"
            checkBox.Text = "Show all users"
            ' Each toggle posts the form back, so server code can respond to the new checked
            ' state.
            checkBox.AutoPostBack = True
            Return checkBox
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControlTree(ByVal __ctrl As interface_base_usercontrols_objectselection_users_ascx)
            Dim proxy As Telerik.Web.UI.RadAjaxManagerProxy = Me.__BuildControlRadAjaxManagerProxy1()
            Dim dropDown As interface_base_usercontrols_objectselection_advanceddropdownlist_ascx
            Dim checkBox As TCAdmin.SDK.Web.UI.CheckBox
            Dim parser As System.Web.UI.IParserAccessor = __ctrl
            parser.AddParsedSubObject(proxy)
            dropDown = Me.__BuildControlAdvancedDropDownList1()
            parser.AddParsedSubObject(dropDown)
            checkBox = Me.__BuildControlCheckBoxShowAllUsers()
            parser.AddParsedSubObject(checkBox)
            ' Replaces default child rendering with __Render__control1, which is how the script
            ' block gets written after the children.
            __ctrl.SetRenderMethodDelegate(New System.Web.UI.RenderMethod(AddressOf Me.__Render__control1))
        End Sub

        Private Sub __Render__control1(ByVal __w As System.Web.UI.HtmlTextWriter, ByVal parameterContainer As System.Web.UI.Control)
            ' Indexes follow the order in __BuildControlTree: 0 is the proxy, 1 the drop-down and
            ' 2 the check box; adding or reordering children there shifts these indexes.
            parameterContainer.Controls(0).RenderControl(__w)
            __w.Write(vbCrLf)
            parameterContainer.Controls(1).RenderControl(__w)
            __w.Write(vbCrLf)
            parameterContainer.Controls(2).RenderControl(__w)
            __w.Write(vbCrLf & vbCrLf & "<script type=""text/javascript"">" & vbCrLf & vbCrLf & "function ")
            ' Prefixing the function names with this control's client ID keeps them unique when
            ' the control appears more than once; for a ClientID of ctl00_Users1 the name becomes
            ' ctl00_Users1_RequestingHandler.
            __w.Write(Me.ClientID)
            __w.Write("_RequestingHandler(comboBox)" & vbCrLf & "{" & vbCrLf & "    cbx = $get('")
            ' $get finds the check box by its client ID; if it is absent the handler sends the
            ' string "false", otherwise "true" or "false" from its checked state.
            __w.Write(CheckBoxShowAllUsers.ClientID)
            __w.Write("');" & vbCrLf & "    if(cbx)" & vbCrLf & "        comboBox.ClientDataString = cbx.checked.toString();" & vbCrLf & "    else" & vbCrLf & "        comboBox.ClientDataString = ""false"";" & vbCrLf & "}" & vbCrLf & vbCrLf & "function ")
            __w.Write(Me.ClientID)
            __w.Write("_ShowAll()" & vbCrLf & "{" & vbCrLf & "    var combo = ")
            ' The combo is reached as a script variable named after the inner list's client ID, so
            ' that object must exist on the page when _ShowAll runs.
            __w.Write(AdvancedDropDownList1.DropDownList.ClientID)
            __w.Write(";" & vbCrLf & "    combo.ClearItems();" & vbCrLf & "    combo.HideDropDown();" & vbCrLf & "}" & vbCrLf & "</script>")
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Protected Overrides Sub FrameworkInitialize()
            ' Base initialization completes before the children are built and the render delegate
            ' is set.
            MyBase.FrameworkInitialize()
            Me.__BuildControlTree(Me)
        End Sub
    End Class
End Namespace
