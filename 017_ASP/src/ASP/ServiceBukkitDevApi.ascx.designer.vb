Option Strict On
Option Explicit On

Imports System.Web.UI

Namespace ASP

    <Global.System.Runtime.CompilerServices.CompilerGlobalScope()>
    Public Class interface_gamehosting_usercontrols_servicebukkitdevapi_ascx
        Inherits Global.Web.GameHosting.ServiceBukkitDevApi

        Private Shared __initialized As Boolean

        <DebuggerNonUserCode()>
        Public Sub New()
            MyBase.New()
            Me.AppRelativeVirtualPath = "~/Interface/GameHosting/UserControls/ServiceBukkitDevApi.ascx"
            If Not __initialized Then
                __initialized = True
            End If
        End Sub

        '''<summary>
        '''Profile property.
        '''</summary>
        Protected ReadOnly Property Profile() As Global.System.Web.Profile.DefaultProfile
            Get
                Return CType(Me.Context.Profile, Global.System.Web.Profile.DefaultProfile)
            End Get
        End Property

        '''<summary>
        '''SupportAutoEvents property.
        '''</summary>
        Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
            Get
                Return False
            End Get
        End Property

        '''<summary>
        '''ApplicationInstance property.
        '''</summary>
        Protected ReadOnly Property ApplicationInstance() As Global.ASP.global_asax
            Get
                Return CType(Me.Context.ApplicationInstance, Global.ASP.global_asax)
            End Get
        End Property

        <DebuggerNonUserCode()>
        Private Function __BuildControlTabToolBar1() As Global.ASP.interface_base_usercontrols_tabtoolbar_ascx
            Dim __ctrl As Global.ASP.interface_base_usercontrols_tabtoolbar_ascx = New Global.ASP.interface_base_usercontrols_tabtoolbar_ascx()
            Me.TabToolBar1 = __ctrl
            __ctrl.InitializeAsUserControl(Me.Page)
            __ctrl.ID = "TabToolBar1"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlLabelBukGetCategory() As Global.TCAdmin.SDK.Web.UI.Label
            Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Label = New Global.TCAdmin.SDK.Web.UI.Label()
            Me.LabelBukGetCategory = __ctrl
            __ctrl.SkinID = "Label"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "LabelBukGetCategory"
            __ctrl.EnableViewState = False
            __ctrl.Text = "Category:"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlDropDownListBukGetCategory() As Global.TCAdmin.SDK.Web.UI.DropDownList
            Dim __ctrl As Global.TCAdmin.SDK.Web.UI.DropDownList = New Global.TCAdmin.SDK.Web.UI.DropDownList()
            Me.DropDownListBukGetCategory = __ctrl
            __ctrl.SkinID = "DropDownList"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "DropDownListBukGetCategory"
            __ctrl.DefaultFocus = True
            __ctrl.AutoPostBack = True
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control2(ByVal __ctrl As Global.Telerik.Web.UI.GridGroupingSettings)
            __ctrl.CaseSensitive = False
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control7() As Global.TCAdmin.SDK.Web.UI.Label
            Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Label = New Global.TCAdmin.SDK.Web.UI.Label()
            __ctrl.TemplateControl = Me
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "LabelName"
            __ctrl.CssClass = "Label LabelBold"
            AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control7
            Return __ctrl
        End Function

        Public Sub __DataBinding__control7(ByVal sender As Object, ByVal e As Global.System.EventArgs)
            Dim target As Global.TCAdmin.SDK.Web.UI.Label = CType(sender, Global.TCAdmin.SDK.Web.UI.Label)
            Dim Container As Global.Telerik.Web.UI.GridItem = CType(target.BindingContainer, Global.Telerik.Web.UI.GridItem)
            target.Text = Global.System.Convert.ToString(Me.Eval("Name"), Global.System.Globalization.CultureInfo.CurrentCulture)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control8() As Global.TCAdmin.SDK.Web.UI.Label
            Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Label = New Global.TCAdmin.SDK.Web.UI.Label()
            __ctrl.TemplateControl = Me
            __ctrl.SkinID = "Label"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "LabelComments"
            __ctrl.HtmlEncode = True
            AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control8
            Return __ctrl
        End Function

        Public Sub __DataBinding__control8(ByVal sender As Object, ByVal e As Global.System.EventArgs)
            Dim target As Global.TCAdmin.SDK.Web.UI.Label = CType(sender, Global.TCAdmin.SDK.Web.UI.Label)
            Dim Container As Global.Telerik.Web.UI.GridItem = CType(target.BindingContainer, Global.Telerik.Web.UI.GridItem)
            target.Text = Global.System.Convert.ToString(Me.Eval("Comments"), Global.System.Globalization.CultureInfo.CurrentCulture)
            target.Visible = Not Global.TCAdmin.SDK.Web.Theme.IsMobile()
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control6(ByVal __ctrl As Control)
            Dim __parser As IParserAccessor = __ctrl
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            <div class=""NoWrap"">"))
            Dim nameLabel As Global.TCAdmin.SDK.Web.UI.Label = Me.__BuildControl__control7()
            __parser.AddParsedSubObject(nameLabel)
            __parser.AddParsedSubObject(New LiteralControl("</div>" & vbCrLf & "                            "))
            Dim commentsLabel As Global.TCAdmin.SDK.Web.UI.Label = Me.__BuildControl__control8()
            __parser.AddParsedSubObject(commentsLabel)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    "))
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control5() As Global.Telerik.Web.UI.GridTemplateColumn
            Dim __ctrl As Global.Telerik.Web.UI.GridTemplateColumn = New Global.Telerik.Web.UI.GridTemplateColumn()
            __ctrl.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf Me.__BuildControl__control6), Nothing)
            __ctrl.HeaderText = "Name"
            __ctrl.DataField = "Name"
            __ctrl.UniqueName = "Name"
            __ctrl.AutoPostBackOnFilter = True
            __ctrl.FilterListOptions = Global.Telerik.Web.UI.GridFilterListOptions.VaryByDataType
            __ctrl.SortExpression = "Name"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control11() As Global.TCAdmin.SDK.Web.UI.HyperLink
            Dim __ctrl As Global.TCAdmin.SDK.Web.UI.HyperLink = New Global.TCAdmin.SDK.Web.UI.HyperLink()
            __ctrl.TemplateControl = Me
            __ctrl.SkinID = "HyperLink"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "HyperLinkHomePageUrl"
            __ctrl.Target = "_blank"
            AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control11
            Return __ctrl
        End Function

        Public Sub __DataBinding__control11(ByVal sender As Object, ByVal e As Global.System.EventArgs)
            Dim target As Global.TCAdmin.SDK.Web.UI.HyperLink = CType(sender, Global.TCAdmin.SDK.Web.UI.HyperLink)
            Dim Container As Global.Telerik.Web.UI.GridItem = CType(target.BindingContainer, Global.Telerik.Web.UI.GridItem)
            target.Text = Global.System.Web.HttpUtility.HtmlEncode(Global.System.Convert.ToString(Me.Eval("HomePageUrl"), Global.System.Globalization.CultureInfo.CurrentCulture))
            target.NavigateUrl = ToWebUrl(Global.System.Convert.ToString(Me.Eval("HomePageUrl"), Global.System.Globalization.CultureInfo.CurrentCulture))
        End Sub

        Private Shared Function ToWebUrl(ByVal value As String) As String
            Dim parsed As Global.System.Uri = Nothing
            If Global.System.Uri.TryCreate(value, Global.System.UriKind.Absolute, parsed) AndAlso (parsed.Scheme = Global.System.Uri.UriSchemeHttp OrElse parsed.Scheme = Global.System.Uri.UriSchemeHttps) Then
                Return value
            End If
            Return String.Empty
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control10(ByVal __ctrl As Control)
            Dim __parser As IParserAccessor = __ctrl
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        "))
            Dim homePageLink As Global.TCAdmin.SDK.Web.UI.HyperLink = Me.__BuildControl__control11()
            __parser.AddParsedSubObject(homePageLink)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    "))
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control9() As Global.Telerik.Web.UI.GridTemplateColumn
            Dim __ctrl As Global.Telerik.Web.UI.GridTemplateColumn = New Global.Telerik.Web.UI.GridTemplateColumn()
            __ctrl.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf Me.__BuildControl__control10), Nothing)
            __ctrl.HeaderText = "Homepage"
            __ctrl.DataField = "HomePageUrl"
            __ctrl.UniqueName = "HomePageUrl"
            __ctrl.AutoPostBackOnFilter = True
            __ctrl.FilterListOptions = Global.Telerik.Web.UI.GridFilterListOptions.VaryByDataType
            __ctrl.SortExpression = "HomePageUrl"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control14() As Global.TCAdmin.SDK.Web.UI.Label
            Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Label = New Global.TCAdmin.SDK.Web.UI.Label()
            __ctrl.TemplateControl = Me
            __ctrl.SkinID = "Label"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "LabelDownloads"
            __ctrl.HtmlEncode = False
            AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control14
            Return __ctrl
        End Function

        Public Sub __DataBinding__control14(ByVal sender As Object, ByVal e As Global.System.EventArgs)
            Dim target As Global.TCAdmin.SDK.Web.UI.Label = CType(sender, Global.TCAdmin.SDK.Web.UI.Label)
            Dim Container As Global.Telerik.Web.UI.GridItem = CType(target.BindingContainer, Global.Telerik.Web.UI.GridItem)
            target.Text = Global.System.Convert.ToString(String.Format("{0:n0}", Me.Eval("Downloads")), Global.System.Globalization.CultureInfo.CurrentCulture)
            target.Visible = Not Global.TCAdmin.SDK.Web.Theme.IsMobile()
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control13(ByVal __ctrl As Control)
            Dim __parser As IParserAccessor = __ctrl
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        "))
            Dim downloadsLabel As Global.TCAdmin.SDK.Web.UI.Label = Me.__BuildControl__control14()
            __parser.AddParsedSubObject(downloadsLabel)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    "))
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control12() As Global.Telerik.Web.UI.GridTemplateColumn
            Dim __ctrl As Global.Telerik.Web.UI.GridTemplateColumn = New Global.Telerik.Web.UI.GridTemplateColumn()
            __ctrl.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf Me.__BuildControl__control13), Nothing)
            __ctrl.HeaderText = "Downloads"
            __ctrl.DataField = "Downloads"
            __ctrl.UniqueName = "Downloads"
            __ctrl.AutoPostBackOnFilter = True
            __ctrl.FilterListOptions = Global.Telerik.Web.UI.GridFilterListOptions.VaryByDataType
            __ctrl.SortExpression = "Downloads"
            __ctrl.DataType = GetType(Long)
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control15() As Global.TCAdmin.SDK.Web.UI.GridDropDownListEnum
            Dim __ctrl As Global.TCAdmin.SDK.Web.UI.GridDropDownListEnum = New Global.TCAdmin.SDK.Web.UI.GridDropDownListEnum()
            __ctrl.DataSourceTypeName = "TCAdmin.GameHosting.SDK.Objects.ModStatus, TCAdmin.GameHosting.SDK"
            __ctrl.HeaderText = "Status"
            __ctrl.DataField = "Status"
            __ctrl.UniqueName = "Status"
            __ctrl.AutoPostBackOnFilter = True
            __ctrl.FilterListOptions = Global.Telerik.Web.UI.GridFilterListOptions.VaryByDataTypeAllowCustom
            __ctrl.SortExpression = "Status"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control18() As Global.TCAdmin.SDK.Web.UI.LinkButton
            Dim __ctrl As Global.TCAdmin.SDK.Web.UI.LinkButton = New Global.TCAdmin.SDK.Web.UI.LinkButton()
            __ctrl.TemplateControl = Me
            __ctrl.SkinID = "LinkButton"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "LinkButtonInstall"
            __ctrl.CommandName = "Install"
            AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control18
            RemoveHandler __ctrl.Click, AddressOf Me.LinkButton_Click
            AddHandler __ctrl.Click, AddressOf Me.LinkButton_Click
            RemoveHandler __ctrl.Load, AddressOf Me.LinkButton_Load
            AddHandler __ctrl.Load, AddressOf Me.LinkButton_Load
            Return __ctrl
        End Function

        Public Sub __DataBinding__control18(ByVal sender As Object, ByVal e As Global.System.EventArgs)
            Dim target As Global.TCAdmin.SDK.Web.UI.LinkButton = CType(sender, Global.TCAdmin.SDK.Web.UI.LinkButton)
            Dim Container As Global.Telerik.Web.UI.GridItem = CType(target.BindingContainer, Global.Telerik.Web.UI.GridItem)
            target.CommandArgument = Global.System.Convert.ToString(String.Format("{0}|{1}", Me.Eval("Slug"), Me.Eval("Version")), Global.System.Globalization.CultureInfo.CurrentCulture)
            target.Text = Global.System.Convert.ToString(Me.Button_Install, Global.System.Globalization.CultureInfo.CurrentCulture)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control19() As Global.TCAdmin.SDK.Web.UI.LinkButton
            Dim __ctrl As Global.TCAdmin.SDK.Web.UI.LinkButton = New Global.TCAdmin.SDK.Web.UI.LinkButton()
            __ctrl.TemplateControl = Me
            __ctrl.SkinID = "LinkButton"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "LinkButtonUninstall"
            __ctrl.CommandName = "Uninstall"
            AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control19
            RemoveHandler __ctrl.Click, AddressOf Me.LinkButton_Click
            AddHandler __ctrl.Click, AddressOf Me.LinkButton_Click
            RemoveHandler __ctrl.Load, AddressOf Me.LinkButton_Load
            AddHandler __ctrl.Load, AddressOf Me.LinkButton_Load
            Return __ctrl
        End Function

        Public Sub __DataBinding__control19(ByVal sender As Object, ByVal e As Global.System.EventArgs)
            Dim target As Global.TCAdmin.SDK.Web.UI.LinkButton = CType(sender, Global.TCAdmin.SDK.Web.UI.LinkButton)
            Dim Container As Global.Telerik.Web.UI.GridItem = CType(target.BindingContainer, Global.Telerik.Web.UI.GridItem)
            target.CommandArgument = Global.System.Convert.ToString(String.Format("{0}|{1}", Me.Eval("Slug"), Me.Eval("Version")), Global.System.Globalization.CultureInfo.CurrentCulture)
            target.Text = Global.System.Convert.ToString(Me.Button_Uninstall, Global.System.Globalization.CultureInfo.CurrentCulture)
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control17(ByVal __ctrl As Control)
            Dim __parser As IParserAccessor = __ctrl
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        <div class=""NoWrap"">" & vbCrLf & "                            "))
            Dim installButton As Global.TCAdmin.SDK.Web.UI.LinkButton = Me.__BuildControl__control18()
            __parser.AddParsedSubObject(installButton)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
            Dim uninstallButton As Global.TCAdmin.SDK.Web.UI.LinkButton = Me.__BuildControl__control19()
            __parser.AddParsedSubObject(uninstallButton)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        </div>" & vbCrLf & "                    "))
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control16() As Global.Telerik.Web.UI.GridTemplateColumn
            Dim __ctrl As Global.Telerik.Web.UI.GridTemplateColumn = New Global.Telerik.Web.UI.GridTemplateColumn()
            __ctrl.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf Me.__BuildControl__control17), Nothing)
            __ctrl.HeaderText = "Action"
            __ctrl.UniqueName = "Action"
            __ctrl.AllowFiltering = False
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control4(ByVal __ctrl As Global.Telerik.Web.UI.GridColumnCollection)
            Dim nameColumn As Global.Telerik.Web.UI.GridTemplateColumn = Me.__BuildControl__control5()
            __ctrl.Add(nameColumn)
            Dim homePageColumn As Global.Telerik.Web.UI.GridTemplateColumn = Me.__BuildControl__control9()
            __ctrl.Add(homePageColumn)
            Dim downloadsColumn As Global.Telerik.Web.UI.GridTemplateColumn = Me.__BuildControl__control12()
            __ctrl.Add(downloadsColumn)
            Dim statusColumn As Global.TCAdmin.SDK.Web.UI.GridDropDownListEnum = Me.__BuildControl__control15()
            __ctrl.Add(statusColumn)
            Dim actionColumn As Global.Telerik.Web.UI.GridTemplateColumn = Me.__BuildControl__control16()
            __ctrl.Add(actionColumn)
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control3(ByVal __ctrl As Global.Telerik.Web.UI.GridTableView)
            __ctrl.CommandItemDisplay = Global.Telerik.Web.UI.GridCommandItemDisplay.None
            __ctrl.CurrentResetPageIndexAction = Global.Telerik.Web.UI.GridResetPageIndexAction.SetPageIndexToFirst
            __ctrl.DataKeyNames = New String() {"Slug"}
            Me.__BuildControl__control4(__ctrl.Columns)
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control21(ByVal __ctrl As Global.Telerik.Web.UI.GridScrolling)
            __ctrl.AllowScroll = True
            __ctrl.UseStaticHeaders = True
            __ctrl.SaveScrollPosition = True
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control22(ByVal __ctrl As Global.Telerik.Web.UI.GridClientEvents)
            __ctrl.OnGridCreated = "GridCreated"
            __ctrl.OnRowMouseOver = "onRowMouseOverNoPointer"
            __ctrl.OnRowMouseOut = "onRowMouseOut"
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control20(ByVal __ctrl As Global.Telerik.Web.UI.GridClientSettings)
            Me.__BuildControl__control21(__ctrl.Scrolling)
            Me.__BuildControl__control22(__ctrl.ClientEvents)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControlGridPlugins() As Global.TCAdmin.SDK.Web.UI.RadGrid
            Dim __ctrl As Global.TCAdmin.SDK.Web.UI.RadGrid = New Global.TCAdmin.SDK.Web.UI.RadGrid()
            Me.GridPlugins = __ctrl
            __ctrl.SkinID = "SimpleGrid"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "GridPlugins"
            __ctrl.AutoGenerateColumns = False
            __ctrl.GridLines = Global.System.Web.UI.WebControls.GridLines.None
            __ctrl.EnableLinqExpressions = False
            __ctrl.AllowFilteringByColumn = True
            __ctrl.AllowSorting = True
            __ctrl.AllowPaging = True
            Me.__BuildControl__control2(__ctrl.GroupingSettings)
            Me.__BuildControl__control3(__ctrl.MasterTableView)
            Me.__BuildControl__control20(__ctrl.ClientSettings)
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlPanelContainer() As Global.TCAdmin.SDK.Web.UI.Panel
            Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Panel = New Global.TCAdmin.SDK.Web.UI.Panel()
            Me.PanelContainer = __ctrl
            __ctrl.SkinID = "Panel"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "PanelContainer"
            __ctrl.IsHeaderContainer = True
            Dim toolBarControl As Global.ASP.interface_base_usercontrols_tabtoolbar_ascx
            Dim categoryLabel As Global.TCAdmin.SDK.Web.UI.Label
            Dim categoryDropDown As Global.TCAdmin.SDK.Web.UI.DropDownList
            Dim pluginGrid As Global.TCAdmin.SDK.Web.UI.RadGrid
            Dim __parser As IParserAccessor = __ctrl
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "<div>" & vbCrLf & "    "))
            toolBarControl = Me.__BuildControlTabToolBar1()
            __parser.AddParsedSubObject(toolBarControl)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    <table border=""0"" cellpadding=""0"" cellspacing=""0"" class=""Table"">" & vbCrLf & "        <tr>" & vbCrLf & "            <td class=""TCAdmin_VerticalSpacer"">" & vbCrLf & "            </td>" & vbCrLf & "        </tr>" & vbCrLf & "        <tr>" & vbCrLf & "            <td class=""FieldName"">" & vbCrLf & "                "))
            categoryLabel = Me.__BuildControlLabelBukGetCategory()
            __parser.AddParsedSubObject(categoryLabel)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            </td>                    " & vbCrLf & "            <td class=""FieldValue"">" & vbCrLf & "                "))
            categoryDropDown = Me.__BuildControlDropDownListBukGetCategory()
            __parser.AddParsedSubObject(categoryDropDown)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            </td>" & vbCrLf & "        </tr>" & vbCrLf & "        <tr>" & vbCrLf & "            <td class=""TCAdmin_VerticalSpacer"">" & vbCrLf & "            </td>" & vbCrLf & "        </tr>" & vbCrLf & "    </table>" & vbCrLf & "</div>" & vbCrLf & "<div style=""display:block;"">" & vbCrLf & "    "))
            pluginGrid = Me.__BuildControlGridPlugins()
            __parser.AddParsedSubObject(pluginGrid)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "</div>" & vbCrLf))
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlRadScriptBlock1() As Global.Telerik.Web.UI.RadScriptBlock
            Dim __ctrl As Global.Telerik.Web.UI.RadScriptBlock = New Global.Telerik.Web.UI.RadScriptBlock()
            Me.RadScriptBlock1 = __ctrl
            __ctrl.ID = "RadScriptBlock1"
            __ctrl.SetRenderMethodDelegate(New RenderMethod(AddressOf Me.__RenderRadScriptBlock1))
            Return __ctrl
        End Function

        Private Sub __RenderRadScriptBlock1(ByVal __w As HtmlTextWriter, ByVal parameterContainer As Control)
            __w.Write(vbCrLf & "<script type=""text/javascript"">" & vbCrLf & "    function GridCreated(sender, args) {" & vbCrLf & "        TCAdmin.LayoutManager.addHeaderResizeScript(""resizeGridToMaxHeight('"" + sender.get_id() + ""')"");" & vbCrLf & "    }" & vbCrLf & vbCrLf & "    function ToggleDontRestart() {" & vbCrLf & "        var tb = $find(""")
            __w.Write(Me.TabToolBar1.ToolBar.ClientID)
            __w.Write(""");" & vbCrLf & "        var bt = tb.findItemByValue(""SkipRestart"");" & vbCrLf & "        bt.blur();" & vbCrLf & "    }" & vbCrLf & "</script>" & vbCrLf)
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControlTree(ByVal __ctrl As interface_gamehosting_usercontrols_servicebukkitdevapi_ascx)
            Dim panelControl As Global.TCAdmin.SDK.Web.UI.Panel = Me.__BuildControlPanelContainer()
            Dim scriptBlock As Global.Telerik.Web.UI.RadScriptBlock
            Dim __parser As IParserAccessor = __ctrl
            __parser.AddParsedSubObject(panelControl)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf))
            scriptBlock = Me.__BuildControlRadScriptBlock1()
            __parser.AddParsedSubObject(scriptBlock)
        End Sub

        <DebuggerNonUserCode()>
        Protected Overrides Sub FrameworkInitialize()
            MyBase.FrameworkInitialize()
            Me.__BuildControlTree(Me)
        End Sub
    End Class
End Namespace
