' Builds the server-side control tree for a settings fragment that gathers billing-sync options:
' the billing software choice, a reseller package, database server, user, password, database name,
' and an optional custom SQL row. The constructor records the control's virtual path and reads a
' shared string resource once. FrameworkInitialize then assembles the tree: each builder creates
' one control, stores it in the matching inherited field, applies its skin, sets its properties,
' and returns it to __BuildControlTree. __BuildControlTree interleaves those controls with literal
' table markup in a fixed order, and that order is the order in which they render.
Namespace ASP
<Global.System.Runtime.CompilerServices.CompilerGlobalScope()>
Partial Class interface_gamehosting_usercontrols_processsyncbillinginfo_ascx
    Inherits Web.GameHosting.ProcessSyncBillingInfo

    ''' <summary>
    ''' Shared across every instance in the application domain, so the string resource is read only
    ''' by the first instance constructed, not once per request.
    ''' </summary>
    Private Shared __initialized As Boolean
    ''' <summary>
    ''' Holds the resource read in the constructor. FrameworkInitialize hands it to
    ''' SetStringResourcePointer on every instance.
    ''' </summary>
    Private Shared __stringResource As Object

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Public Sub New()
        ' The path is set before anything else so that resource lookup and relative URL resolution
        ' can work from the control's own location.
        Me.AppRelativeVirtualPath = "~/Interface/GameHosting/UserControls/ProcessSyncBillingInfo.ascx"
        ' Only the first construction reads the resource. Later instances reuse the cached object
        ' and skip the read.
        If Not __initialized Then
            __stringResource = Me.ReadStringResource()
            __initialized = True
        End If
    End Sub

    ''' <summary>
    ''' Returning False means methods named by convention, such as Page_Load, are not hooked up to
    ''' page events automatically. Any handler has to be attached explicitly.
    ''' </summary>
    Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
        Get
            Dim result As Boolean = False
            Return result
        End Get
    End Property

    ''' <summary>
    ''' Each field builder below follows the same order: create the control, assign it to the
    ''' inherited field so base-class code can reach it, set SkinID, apply the page's stylesheet
    ''' skin, then set ID and the remaining properties. Because the skin is applied first, the
    ''' properties set after it override any matching skin values.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelBillingSoftware() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
        LabelBillingSoftware = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelBillingSoftware"
        ctrl.Text = "Billing Software:"
        ' The label text is fixed and reassigned on every build. Keeping it out of view state
        ' shrinks the page without losing anything on postback.
        ctrl.EnableViewState = False
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control3() As Global.System.Web.UI.WebControls.ListItem
        Dim item As New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "WHMCS"
        item.Text = "WHMCS"
        ' Marks the first option as the default selection. On a first request, with no posted
        ' value, the drop-down shows this option.
        item.Selected = True
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control4() As Global.System.Web.UI.WebControls.ListItem
        Dim item As New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "OTHER"
        item.Text = "Other/Custom SQL"
        Return item
    End Function

    ''' <summary>
    ''' Adds the two options in order. The first option is index 0 and the second is index 1, and
    ''' that is also the order they appear in the list.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control2(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)
        Dim itemWhmcs As Global.System.Web.UI.WebControls.ListItem = __BuildControl__control3()
        __ctrl.Add(itemWhmcs)
        Dim itemOther As Global.System.Web.UI.WebControls.ListItem = __BuildControl__control4()
        __ctrl.Add(itemOther)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlDropDownListBillingSoftware() As Global.TCAdmin.SDK.Web.UI.DropDownList
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.DropDownList()
        ' The field is assigned before the items are added, so the field and the returned control
        ' are the same object that receives the options.
        DropDownListBillingSoftware = ctrl
        ctrl.SkinID = "DropDownList"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "DropDownListBillingSoftware"
        ' A change of selection submits the form at once, which lets server code react to the
        ' billing software choice before the other fields are submitted.
        ctrl.AutoPostBack = True
        ' The options are filled straight into the drop-down's own Items collection, so they exist
        ' before view state is loaded on postback.
        __BuildControl__control2(ctrl.Items)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelResellerPackage() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
        LabelResellerPackage = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelResellerPackage"
        ctrl.Text = "Reseller Package:"
        ctrl.EnableViewState = False
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlDropDownListResellerPackage() As Global.TCAdmin.SDK.Web.UI.DropDownList
        ' This drop-down is built with no items and no default selection. Its options have to be
        ' added at run time before it can offer a choice.
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.DropDownList()
        DropDownListResellerPackage = ctrl
        ctrl.SkinID = "DropDownList"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "DropDownListResellerPackage"
        ctrl.ToolTip = "Services belonging to this reseller package will be processed."
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelServer() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
        LabelServer = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelServer"
        ctrl.Text = "MySQL Server:"
        ctrl.EnableViewState = False
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTextBoxServer() As Global.TCAdmin.SDK.Web.UI.TextBox
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.TextBox()
        TextBoxServer = ctrl
        ctrl.SkinID = "TextBox"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "TextBoxServer"
        ctrl.ToolTip = "The IP or hostname of the MySQL server used by your billing software."
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelUser() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
        LabelUser = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelUser"
        ctrl.Text = "Database User:"
        ctrl.EnableViewState = False
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTextBoxUser() As Global.TCAdmin.SDK.Web.UI.TextBox
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.TextBox()
        TextBoxUser = ctrl
        ctrl.SkinID = "TextBox"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "TextBoxUser"
        ctrl.ToolTip = "The user used to connect to the database."
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelPassword() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
        LabelPassword = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelPassword"
        ctrl.Text = "Database Password:"
        ctrl.EnableViewState = False
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTextBoxPassword() As Global.TCAdmin.SDK.Web.UI.TextBox
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.TextBox()
        TextBoxPassword = ctrl
        ctrl.SkinID = "TextBox"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "TextBoxPassword"
        ' Password mode renders an input whose value is not written back into the page. After a
        ' postback the box appears empty even if a value was submitted.
        ctrl.TextMode = Global.System.Web.UI.WebControls.TextBoxMode.Password
        ctrl.ToolTip = "The password used to connect to the database."
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelDatabase() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
        LabelDatabase = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelDatabase"
        ctrl.Text = "Database Name:"
        ctrl.EnableViewState = False
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTextBoxDatabase() As Global.TCAdmin.SDK.Web.UI.TextBox
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.TextBox()
        TextBoxDatabase = ctrl
        ctrl.SkinID = "TextBox"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "TextBoxDatabase"
        ctrl.ToolTip = "The name of your database."
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelCustomSql() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
        LabelCustomSql = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelCustomSql"
        ctrl.Text = "Custom SQL:"
        ctrl.EnableViewState = False
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the name cell of the custom SQL row as a server-side cell, because that row is a
    ''' server control and needs real child controls instead of literal markup.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control6() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim cell As New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        CType(cell, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldName")
        Dim label As Global.TCAdmin.SDK.Web.UI.Label
        Dim parser As Global.System.Web.UI.IParserAccessor = cell
        ' The whitespace literals on either side of the label keep the rendered cell content
        ' indented, matching the surrounding literal markup.
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        "))
        label = __BuildControlLabelCustomSql()
        parser.AddParsedSubObject(label)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "    "))
        Return cell
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTextBoxCustomSql() As Global.TCAdmin.SDK.Web.UI.TextBox
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.TextBox()
        TextBoxCustomSql = ctrl
        ctrl.SkinID = "TextBox"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "TextBoxCustomSql"
        ctrl.ToolTip = "Specify the custom SQL command to execute. Can be used to update other billing software."
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control7() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim cell As New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        CType(cell, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldValue")
        Dim textBox As Global.TCAdmin.SDK.Web.UI.TextBox
        Dim parser As Global.System.Web.UI.IParserAccessor = cell
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        "))
        textBox = __BuildControlTextBoxCustomSql()
        parser.AddParsedSubObject(textBox)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "    "))
        Return cell
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control5(ByVal __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCellCollection)
        ' The name cell is added before the value cell, which gives the label column first and the
        ' input column second, as in the literal rows.
        Dim nameCell As Global.System.Web.UI.HtmlControls.HtmlTableCell = __BuildControl__control6()
        __ctrl.Add(nameCell)
        Dim valueCell As Global.System.Web.UI.HtmlControls.HtmlTableCell = __BuildControl__control7()
        __ctrl.Add(valueCell)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTRCustomSQL() As Global.System.Web.UI.HtmlControls.HtmlTableRow
        Dim row As New Global.System.Web.UI.HtmlControls.HtmlTableRow()
        ' The field keeps a reference to the row so other code can switch its Visible flag, for
        ' example when the custom option is selected.
        TRCustomSQL = row
        row.ID = "TRCustomSQL"
        ' A hidden row still exists in the control tree with its text box, but nothing inside it
        ' renders. The text box only reaches the browser once Visible is set to True.
        row.Visible = False
        __BuildControl__control5(row.Cells)
        Return row
    End Function

    ''' <summary>
    ''' Lays out six rows as literal markup, each with a label cell and a value cell, then appends
    ''' the custom SQL row as a server control. The fragment starts with a tr element and has no
    ''' table element, so the page hosting it must supply the enclosing table.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControlTree(ByVal __ctrl As interface_gamehosting_usercontrols_processsyncbillinginfo_ascx)
        Dim parser As Global.System.Web.UI.IParserAccessor = __ctrl
        ' Each literal closes the previous cell or row and opens the next one. The control added
        ' between two literals renders inside the cell those literals open and close.
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "<tr>" & vbCrLf & "    <td class=""FieldName"">" & vbCrLf & "        "))
        Dim labelBilling As Global.TCAdmin.SDK.Web.UI.Label = __BuildControlLabelBillingSoftware()
        parser.AddParsedSubObject(labelBilling)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "    </td>" & vbCrLf & "    <td class=""FieldValue"">" & vbCrLf & "        "))
        Dim dropDownBilling As Global.TCAdmin.SDK.Web.UI.DropDownList = __BuildControlDropDownListBillingSoftware()
        parser.AddParsedSubObject(dropDownBilling)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "    </td>" & vbCrLf & "</tr>" & vbCrLf & "<tr>" & vbCrLf & "    <td class=""FieldName"">" & vbCrLf & "        "))
        Dim labelReseller As Global.TCAdmin.SDK.Web.UI.Label = __BuildControlLabelResellerPackage()
        parser.AddParsedSubObject(labelReseller)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "    </td>" & vbCrLf & "    <td class=""FieldValue"">" & vbCrLf & "        "))
        Dim dropDownReseller As Global.TCAdmin.SDK.Web.UI.DropDownList = __BuildControlDropDownListResellerPackage()
        parser.AddParsedSubObject(dropDownReseller)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "    </td>" & vbCrLf & "</tr>" & vbCrLf & "<tr>" & vbCrLf & "    <td class=""FieldName"">" & vbCrLf & "        "))
        Dim labelSrv As Global.TCAdmin.SDK.Web.UI.Label = __BuildControlLabelServer()
        parser.AddParsedSubObject(labelSrv)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "    </td>" & vbCrLf & "    <td class=""FieldValue"">" & vbCrLf & "        "))
        Dim textBoxSrv As Global.TCAdmin.SDK.Web.UI.TextBox = __BuildControlTextBoxServer()
        parser.AddParsedSubObject(textBoxSrv)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "    </td>" & vbCrLf & "</tr>" & vbCrLf & "<tr>" & vbCrLf & "    <td class=""FieldName"">" & vbCrLf & "        "))
        Dim labelUsr As Global.TCAdmin.SDK.Web.UI.Label = __BuildControlLabelUser()
        parser.AddParsedSubObject(labelUsr)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "    </td>" & vbCrLf & "    <td class=""FieldValue"">" & vbCrLf & "        "))
        Dim textBoxUsr As Global.TCAdmin.SDK.Web.UI.TextBox = __BuildControlTextBoxUser()
        parser.AddParsedSubObject(textBoxUsr)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "    </td>" & vbCrLf & "</tr>" & vbCrLf & "<tr>" & vbCrLf & "    <td class=""FieldName"">" & vbCrLf & "        "))
        Dim labelPwd As Global.TCAdmin.SDK.Web.UI.Label = __BuildControlLabelPassword()
        parser.AddParsedSubObject(labelPwd)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "    </td>" & vbCrLf & "    <td class=""FieldValue"">" & vbCrLf & "        "))
        Dim textBoxPwd As Global.TCAdmin.SDK.Web.UI.TextBox = __BuildControlTextBoxPassword()
        parser.AddParsedSubObject(textBoxPwd)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "    </td>" & vbCrLf & "</tr>" & vbCrLf & "<tr>" & vbCrLf & "    <td class=""FieldName"">" & vbCrLf & "        "))
        Dim labelDb As Global.TCAdmin.SDK.Web.UI.Label = __BuildControlLabelDatabase()
        parser.AddParsedSubObject(labelDb)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "    </td>" & vbCrLf & "    <td class=""FieldValue"">" & vbCrLf & "        "))
        Dim textBoxDb As Global.TCAdmin.SDK.Web.UI.TextBox = __BuildControlTextBoxDatabase()
        parser.AddParsedSubObject(textBoxDb)
        ' This final literal closes the last ordinary row. The custom SQL row follows directly, so
        ' it renders as the seventh row of the host table.
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "    </td>" & vbCrLf & "</tr>" & vbCrLf))
        ' Only this row is a server-side row object. The literal rows cannot be shown or hidden
        ' individually, but this one can.
        Dim rowCustomSql As Global.System.Web.UI.HtmlControls.HtmlTableRow = __BuildControlTRCustomSQL()
        parser.AddParsedSubObject(rowCustomSql)
    End Sub

    ''' <summary>
    ''' The base initialization runs first, then the string resource is attached, and only then is
    ''' the tree built. This order means all fields are filled before Init, Load and view-state
    ''' restoration reach the child controls.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize()
        ' Points this instance at the resource cached in the constructor, starting at offset 0,
        ' before any child controls are created.
        Me.SetStringResourcePointer(__stringResource, 0)
        ' Builds the control tree into this instance itself, so the fields and the child
        ' collection are ready when the lifecycle continues.
        __BuildControlTree(Me)
    End Sub

End Class
End Namespace
