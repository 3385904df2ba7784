Option Strict On
Option Explicit On

Namespace ASP
<Global.System.Runtime.CompilerServices.CompilerGlobalScope()> _
Public Class interface_base_usercontrols_importv1users_ascx
    Inherits Global.Web.Base.ImportV1Users

    Private Shared __initialized As Boolean

    Private Shared __stringResource As Object

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        MyBase.New()
        Me.AppRelativeVirtualPath = "~/Interface/Base/UserControls/ImportV1Users.ascx"
        If Not __initialized Then
            __stringResource = Me.ReadStringResource()
            __initialized = True
        End If
    End Sub

    '''<summary>
    '''Profile property.
    '''</summary>
    Protected ReadOnly Property Profile As Global.System.Web.Profile.DefaultProfile
        Get
            Return CType(Me.Context.Profile, Global.System.Web.Profile.DefaultProfile)
        End Get
    End Property

    '''<summary>
    '''SupportAutoEvents property.
    '''</summary>
    '''<remarks>
    '''Auto-generated property.
    '''</remarks>
    Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
        Get
            Return false
        End Get
    End Property

    '''<summary>
    '''ApplicationInstance property.
    '''</summary>
    Protected ReadOnly Property ApplicationInstance() As global_asax
        Get
            Return CType(Me.Context.ApplicationInstance, global_asax)
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlLabelStepInfo() As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelStepInfo = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelStepInfo"
        __ctrl.HtmlEncode = False
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlLabelV1DBMS() As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelV1DBMS = __ctrl
        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelV1DBMS"
        __ctrl.Text = "v1 DBMS:"
        __ctrl.EnableViewState = False
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control3() As Global.System.Web.UI.WebControls.ListItem
        Dim __ctrl As New Global.System.Web.UI.WebControls.ListItem()
        __ctrl.Value = "MSACCESS"
        __ctrl.Text = "Microsoft Access"
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control4() As Global.System.Web.UI.WebControls.ListItem
        Dim __ctrl As New Global.System.Web.UI.WebControls.ListItem()
        __ctrl.Value = "MYSQL"
        __ctrl.Text = "MySQL"
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control2(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)
        Dim itemAccess As Global.System.Web.UI.WebControls.ListItem = Me.__BuildControl__control3()
        __ctrl.Add(itemAccess)
        Dim itemMySql As Global.System.Web.UI.WebControls.ListItem = Me.__BuildControl__control4()
        __ctrl.Add(itemMySql)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlDropDownListV1DBMS() As Global.TCAdmin.SDK.Web.UI.DropDownList
        Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.DropDownList()
        Me.DropDownListV1DBMS = __ctrl
        __ctrl.SkinID = "DropDownList"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "DropDownListV1DBMS"
        __ctrl.AutoPostBack = True
        Me.__BuildControl__control2(__ctrl.Items)
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlLabelV1DatabaseFile() As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelV1DatabaseFile = __ctrl
        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelV1DatabaseFile"
        __ctrl.Text = "Database File:"
        __ctrl.EnableViewState = False
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control6() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldName")
        Dim label As Global.TCAdmin.SDK.Web.UI.Label = Me.__BuildControlLabelV1DatabaseFile()
        Dim parser As Global.System.Web.UI.IParserAccessor = __ctrl
        parser.AddParsedSubObject(label)
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlTextBoxV1DatabaseFile() As Global.TCAdmin.SDK.Web.UI.TextBox
        Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.TextBox()
        Me.TextBoxV1DatabaseFile = __ctrl
        __ctrl.SkinID = "TextBox"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "TextBoxV1DatabaseFile"
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control7() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldValue")
        Dim textBox As Global.TCAdmin.SDK.Web.UI.TextBox = Me.__BuildControlTextBoxV1DatabaseFile()
        Dim parser As Global.System.Web.UI.IParserAccessor = __ctrl
        parser.AddParsedSubObject(textBox)
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control5(ByVal __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCellCollection)
        Dim nameCell As Global.System.Web.UI.HtmlControls.HtmlTableCell = Me.__BuildControl__control6()
        __ctrl.Add(nameCell)
        Dim valueCell As Global.System.Web.UI.HtmlControls.HtmlTableCell = Me.__BuildControl__control7()
        __ctrl.Add(valueCell)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlTRMicrosoftAccessInfo() As Global.System.Web.UI.HtmlControls.HtmlTableRow
        Dim __ctrl As New Global.System.Web.UI.HtmlControls.HtmlTableRow()
        Me.TRMicrosoftAccessInfo = __ctrl
        __ctrl.ID = "TRMicrosoftAccessInfo"
        Me.__BuildControl__control5(__ctrl.Cells)
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control9() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldName")
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlLabel64bit() As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
        Me.Label64bit = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "Label64bit"
        __ctrl.CssClass = "LabelOff"
        __ctrl.HtmlEncode = False
        __ctrl.Text = "There are no Microsoft Access ODBC drivers for Windows 64bit.<br/>Convert your database to MySQL using <a class='HyperLink' href='http://dev.mysql.com/downloads/gui-tools/5.0.html' target='_blank'>MySQL Migration Tool</a> or <a href='http://help.tcadmin.com/Disable_64bit_.NET' target='_blank' class='HyperLink'>disable .NET 64bit</a> temporarily."
        __ctrl.EnableViewState = False
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control10() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldValue")
        Dim label As Global.TCAdmin.SDK.Web.UI.Label = Me.__BuildControlLabel64bit()
        Dim parser As Global.System.Web.UI.IParserAccessor = __ctrl
        parser.AddParsedSubObject(label)
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control8(ByVal __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCellCollection)
        Dim nameCell As Global.System.Web.UI.HtmlControls.HtmlTableCell = Me.__BuildControl__control9()
        __ctrl.Add(nameCell)
        Dim valueCell As Global.System.Web.UI.HtmlControls.HtmlTableCell = Me.__BuildControl__control10()
        __ctrl.Add(valueCell)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlTRAccess64bit() As Global.System.Web.UI.HtmlControls.HtmlTableRow
        Dim __ctrl As New Global.System.Web.UI.HtmlControls.HtmlTableRow()
        Me.TRAccess64bit = __ctrl
        __ctrl.ID = "TRAccess64bit"
        Me.__BuildControl__control8(__ctrl.Cells)
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlLabelMySqlServer() As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelMySqlServer = __ctrl
        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelMySqlServer"
        __ctrl.Text = "MySQL Server:"
        __ctrl.EnableViewState = False
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlTextBoxMySqlServer() As Global.TCAdmin.SDK.Web.UI.TextBox
        Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.TextBox()
        Me.TextBoxMySqlServer = __ctrl
        __ctrl.SkinID = "TextBox"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "TextBoxMySqlServer"
        __ctrl.Text = ""
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlLabelMySqlUser() As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelMySqlUser = __ctrl
        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelMySqlUser"
        __ctrl.Text = "Database User:"
        __ctrl.EnableViewState = False
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlTextBoxMySqlUser() As Global.TCAdmin.SDK.Web.UI.TextBox
        Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.TextBox()
        Me.TextBoxMySqlUser = __ctrl
        __ctrl.SkinID = "TextBox"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "TextBoxMySqlUser"
        __ctrl.Text = ""
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlLabelMySqlPassword() As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelMySqlPassword = __ctrl
        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelMySqlPassword"
        __ctrl.Text = "Database Password:"
        __ctrl.EnableViewState = False
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlTextBoxMySqlPassword() As Global.TCAdmin.SDK.Web.UI.TextBox
        Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.TextBox()
        Me.TextBoxMySqlPassword = __ctrl
        __ctrl.SkinID = "TextBox"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "TextBoxMySqlPassword"
        __ctrl.TextMode = Global.System.Web.UI.WebControls.TextBoxMode.Password
        __ctrl.Text = ""
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlLabelMySqlDatabase() As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelMySqlDatabase = __ctrl
        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelMySqlDatabase"
        __ctrl.Text = "Database Name:"
        __ctrl.EnableViewState = False
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlTextBoxMySqlDatabase() As Global.TCAdmin.SDK.Web.UI.TextBox
        Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.TextBox()
        Me.TextBoxMySqlDatabase = __ctrl
        __ctrl.SkinID = "TextBox"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "TextBoxMySqlDatabase"
        __ctrl.Text = ""
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlPlaceHolderMySqlInfo() As Global.TCAdmin.SDK.Web.UI.PlaceHolder
        Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.PlaceHolder()
        Me.PlaceHolderMySqlInfo = __ctrl
        __ctrl.ID = "PlaceHolderMySqlInfo"
        __ctrl.Visible = False
        Dim labelServer As Global.TCAdmin.SDK.Web.UI.Label
        Dim textBoxServer As Global.TCAdmin.SDK.Web.UI.TextBox
        Dim labelUser As Global.TCAdmin.SDK.Web.UI.Label
        Dim textBoxUser As Global.TCAdmin.SDK.Web.UI.TextBox
        Dim labelPassword As Global.TCAdmin.SDK.Web.UI.Label
        Dim textBoxPassword As Global.TCAdmin.SDK.Web.UI.TextBox
        Dim labelDatabase As Global.TCAdmin.SDK.Web.UI.Label
        Dim textBoxDatabase As Global.TCAdmin.SDK.Web.UI.TextBox
        Dim parser As Global.System.Web.UI.IParserAccessor = __ctrl
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        <tr>" & vbCrLf & "            <td class=""FieldName"">" & vbCrLf & "                "))
        labelServer = Me.__BuildControlLabelMySqlServer()
        parser.AddParsedSubObject(labelServer)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "            </td>" & vbCrLf & "            <td class=""FieldValue"">" & vbCrLf & "                "))
        textBoxServer = Me.__BuildControlTextBoxMySqlServer()
        parser.AddParsedSubObject(textBoxServer)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "            </td>" & vbCrLf & "        </tr>" & vbCrLf & "        <tr>" & vbCrLf & "            <td class=""FieldName"">" & vbCrLf & "                "))
        labelUser = Me.__BuildControlLabelMySqlUser()
        parser.AddParsedSubObject(labelUser)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "            </td>" & vbCrLf & "            <td class=""FieldValue"">" & vbCrLf & "                "))
        textBoxUser = Me.__BuildControlTextBoxMySqlUser()
        parser.AddParsedSubObject(textBoxUser)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "            </td>" & vbCrLf & "        </tr>" & vbCrLf & "        <tr>" & vbCrLf & "            <td class=""FieldName"">" & vbCrLf & "                "))
        labelPassword = Me.__BuildControlLabelMySqlPassword()
        parser.AddParsedSubObject(labelPassword)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "            </td>" & vbCrLf & "            <td class=""FieldValue"">" & vbCrLf & "                "))
        textBoxPassword = Me.__BuildControlTextBoxMySqlPassword()
        parser.AddParsedSubObject(textBoxPassword)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "            </td>" & vbCrLf & "        </tr>" & vbCrLf & "        <tr>" & vbCrLf & "            <td class=""FieldName"">" & vbCrLf & "                "))
        labelDatabase = Me.__BuildControlLabelMySqlDatabase()
        parser.AddParsedSubObject(labelDatabase)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "            </td>" & vbCrLf & "            <td class=""FieldValue"">" & vbCrLf & "                "))
        textBoxDatabase = Me.__BuildControlTextBoxMySqlDatabase()
        parser.AddParsedSubObject(textBoxDatabase)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "            </td>" & vbCrLf & "        </tr>" & vbCrLf & "        "))
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlPlaceHolder1() As Global.TCAdmin.SDK.Web.UI.PlaceHolder
        Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.PlaceHolder()
        Me.PlaceHolder1 = __ctrl
        __ctrl.ID = "PlaceHolder1"
        Dim labelDbms As Global.TCAdmin.SDK.Web.UI.Label
        Dim dropDownDbms As Global.TCAdmin.SDK.Web.UI.DropDownList
        Dim rowAccessInfo, rowAccess64bit As Global.System.Web.UI.HtmlControls.HtmlTableRow
        Dim placeHolderMySql As Global.TCAdmin.SDK.Web.UI.PlaceHolder
        Dim parser As Global.System.Web.UI.IParserAccessor = __ctrl
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        <tr>" & vbCrLf & "            <td class=""FieldName"">"))
        labelDbms = Me.__BuildControlLabelV1DBMS()
        parser.AddParsedSubObject(labelDbms)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("</td>" & vbCrLf & "            <td class=""FieldValue"">"))
        dropDownDbms = Me.__BuildControlDropDownListV1DBMS()
        parser.AddParsedSubObject(dropDownDbms)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("</td>" & vbCrLf & "        </tr>" & vbCrLf & "        "))
        rowAccessInfo = Me.__BuildControlTRMicrosoftAccessInfo()
        parser.AddParsedSubObject(rowAccessInfo)
        rowAccess64bit = Me.__BuildControlTRAccess64bit()
        parser.AddParsedSubObject(rowAccess64bit)
        placeHolderMySql = Me.__BuildControlPlaceHolderMySqlInfo()
        parser.AddParsedSubObject(placeHolderMySql)
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlLabelUserRole() As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelUserRole = __ctrl
        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelUserRole"
        __ctrl.Text = "Role for Imported Users:"
        __ctrl.EnableViewState = False
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlDropDownListUserRole() As Global.TCAdmin.SDK.Web.UI.DropDownList
        Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.DropDownList()
        Me.DropDownListUserRole = __ctrl
        __ctrl.SkinID = "DropDownList"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "DropDownListUserRole"
        __ctrl.DataValueField = "RoleId"
        __ctrl.DataTextField = "Name"
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlCheckBoxImportSubUsers() As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.CheckBox()
        Me.CheckBoxImportSubUsers = __ctrl
        __ctrl.SkinID = "CheckBox"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "CheckBoxImportSubUsers"
        __ctrl.Text = "Import sub users"
        __ctrl.Checked = True
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control13() As Global.Telerik.Web.UI.GridClientSelectColumn
        Dim __ctrl As New Global.Telerik.Web.UI.GridClientSelectColumn()
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control14() As Global.Telerik.Web.UI.GridBoundColumn
        Dim __ctrl As New Global.Telerik.Web.UI.GridBoundColumn()
        __ctrl.DataField = "USER_ID"
        __ctrl.HeaderText = "Id"
        __ctrl.UniqueName = "USER_ID"
        __ctrl.SortExpression = "USER_ID"
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control15() As Global.Telerik.Web.UI.GridBoundColumn
        Dim __ctrl As New Global.Telerik.Web.UI.GridBoundColumn()
        __ctrl.DataField = "FIRST_NAME"
        __ctrl.HeaderText = "First Name"
        __ctrl.UniqueName = "FIRST_NAME"
        __ctrl.SortExpression = "FIRST_NAME"
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control16() As Global.Telerik.Web.UI.GridBoundColumn
        Dim __ctrl As New Global.Telerik.Web.UI.GridBoundColumn()
        __ctrl.DataField = "LAST_NAME"
        __ctrl.HeaderText = "Last Name"
        __ctrl.UniqueName = "LAST_NAME"
        __ctrl.SortExpression = "LAST_NAME"
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control17() As Global.Telerik.Web.UI.GridBoundColumn
        Dim __ctrl As New Global.Telerik.Web.UI.GridBoundColumn()
        __ctrl.DataField = "EMAIL1"
        __ctrl.HeaderText = "Email"
        __ctrl.UniqueName = "EMAIL1"
        __ctrl.SortExpression = "EMAIL1"
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control18() As Global.Telerik.Web.UI.GridBoundColumn
        Dim __ctrl As New Global.Telerik.Web.UI.GridBoundColumn()
        __ctrl.DataField = "BILLING_ID"
        __ctrl.HeaderText = "Billing Id"
        __ctrl.UniqueName = "BILLING_ID"
        __ctrl.SortExpression = "BILLING_ID"
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control19() As Global.Telerik.Web.UI.GridBoundColumn
        Dim __ctrl As New Global.Telerik.Web.UI.GridBoundColumn()
        __ctrl.DataField = "IMPORT_WARNING"
        __ctrl.HeaderText = "Import Warning"
        __ctrl.UniqueName = "IMPORT_WARNING"
        __ctrl.SortExpression = "IMPORT_WARNING"
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control12(ByVal __ctrl As Global.Telerik.Web.UI.GridColumnCollection)
        Dim selectColumn As Global.Telerik.Web.UI.GridClientSelectColumn = Me.__BuildControl__control13()
        __ctrl.Add(selectColumn)
        Dim idColumn As Global.Telerik.Web.UI.GridBoundColumn = Me.__BuildControl__control14()
        __ctrl.Add(idColumn)
        Dim firstNameColumn As Global.Telerik.Web.UI.GridBoundColumn = Me.__BuildControl__control15()
        __ctrl.Add(firstNameColumn)
        Dim lastNameColumn As Global.Telerik.Web.UI.GridBoundColumn = Me.__BuildControl__control16()
        __ctrl.Add(lastNameColumn)
        Dim emailColumn As Global.Telerik.Web.UI.GridBoundColumn = Me.__BuildControl__control17()
        __ctrl.Add(emailColumn)
        Dim billingIdColumn As Global.Telerik.Web.UI.GridBoundColumn = Me.__BuildControl__control18()
        __ctrl.Add(billingIdColumn)
        Dim warningColumn As Global.Telerik.Web.UI.GridBoundColumn = Me.__BuildControl__control19()
        __ctrl.Add(warningColumn)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control11(ByVal __ctrl As Global.Telerik.Web.UI.GridTableView)
        __ctrl.CommandItemDisplay = Global.Telerik.Web.UI.GridCommandItemDisplay.None
        __ctrl.CurrentResetPageIndexAction = Global.Telerik.Web.UI.GridResetPageIndexAction.SetPageIndexToFirst
        __ctrl.DataKeyNames = New String() {"USER_ID"}
        __ctrl.AllowPaging = False
        __ctrl.AllowSorting = True
        Me.__BuildControl__control12(__ctrl.Columns)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control21(ByVal __ctrl As Global.Telerik.Web.UI.GridSelecting)
        __ctrl.AllowRowSelect = True
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control22(ByVal __ctrl As Global.Telerik.Web.UI.GridScrolling)
        __ctrl.AllowScroll = True
        __ctrl.UseStaticHeaders = True
        __ctrl.SaveScrollPosition = True
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control23(ByVal __ctrl As Global.Telerik.Web.UI.GridClientEvents)
        __ctrl.OnGridCreated = ""
        __ctrl.OnRowMouseOver = "onRowMouseOverNoPointer"
        __ctrl.OnRowMouseOut = "onRowMouseOut"
        __ctrl.OnRowSelecting = "OnRowSelecting"
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control20(ByVal __ctrl As Global.Telerik.Web.UI.GridClientSettings)
        Me.__BuildControl__control21(__ctrl.Selecting)
        Me.__BuildControl__control22(__ctrl.Scrolling)
        Me.__BuildControl__control23(__ctrl.ClientEvents)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlGridV1Users() As Global.TCAdmin.SDK.Web.UI.RadGrid
        Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.RadGrid()
        Me.GridV1Users = __ctrl
        __ctrl.SkinID = "SimpleGrid"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "GridV1Users"
        __ctrl.AutoGenerateColumns = False
        __ctrl.GridLines = Global.System.Web.UI.WebControls.GridLines.None
        __ctrl.EnableLinqExpressions = False
        __ctrl.AllowMultiRowSelection = True
        Me.__BuildControl__control11(__ctrl.MasterTableView)
        Me.__BuildControl__control20(__ctrl.ClientSettings)
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlHiddenFieldUnselectable() As Global.TCAdmin.SDK.Web.UI.HiddenField
        Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.HiddenField()
        Me.HiddenFieldUnselectable = __ctrl
        __ctrl.ID = "HiddenFieldUnselectable"
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlPlaceHolder2() As Global.TCAdmin.SDK.Web.UI.PlaceHolder
        Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.PlaceHolder()
        Me.PlaceHolder2 = __ctrl
        __ctrl.ID = "PlaceHolder2"
        __ctrl.Visible = False
        Dim labelRole As Global.TCAdmin.SDK.Web.UI.Label
        Dim dropDownRole As Global.TCAdmin.SDK.Web.UI.DropDownList
        Dim checkBoxSubUsers As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim grid As Global.TCAdmin.SDK.Web.UI.RadGrid
        Dim hiddenField As Global.TCAdmin.SDK.Web.UI.HiddenField
        Dim parser As Global.System.Web.UI.IParserAccessor = __ctrl
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        <tr>" & vbCrLf & "            <td colspan=""2"">" & vbCrLf & "                <table>" & vbCrLf & "                <tr>" & vbCrLf & "                    <td class=""FieldName"">"))
        labelRole = Me.__BuildControlLabelUserRole()
        parser.AddParsedSubObject(labelRole)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("</td>" & vbCrLf & "                    <td class=""FieldValue"">"))
        dropDownRole = Me.__BuildControlDropDownListUserRole()
        parser.AddParsedSubObject(dropDownRole)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("</td>" & vbCrLf & "                </tr>" & vbCrLf & "                <tr>" & vbCrLf & "                    <td class=""FieldName""></td>" & vbCrLf & "                    <td class=""FieldValue"">"))
        checkBoxSubUsers = Me.__BuildControlCheckBoxImportSubUsers()
        parser.AddParsedSubObject(checkBoxSubUsers)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(262, 291, True))
        grid = Me.__BuildControlGridV1Users()
        parser.AddParsedSubObject(grid)
        hiddenField = Me.__BuildControlHiddenFieldUnselectable()
        parser.AddParsedSubObject(hiddenField)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                </td>" & vbCrLf & "            </tr>" & vbCrLf & "    "))
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlMessage1() As Global.TCAdmin.SDK.Web.UI.Message
        Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.Message()
        Me.Message1 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "Message1"
        __ctrl.UseToolTip = False
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlButtonBack() As Global.TCAdmin.SDK.Web.UI.Button
        Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.Button()
        Me.ButtonBack = __ctrl
        __ctrl.SkinID = "NormalButton"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "ButtonBack"
        __ctrl.Text = "Back"
        __ctrl.Visible = False
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlButtonNext() As Global.TCAdmin.SDK.Web.UI.Button
        Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.Button()
        Me.ButtonNext = __ctrl
        __ctrl.SkinID = "NormalButton"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "ButtonNext"
        __ctrl.Text = "Next"
        __ctrl.DefaultButton = True
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlButtonImport() As Global.TCAdmin.SDK.Web.UI.Button
        Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.Button()
        Me.ButtonImport = __ctrl
        __ctrl.SkinID = "SaveButton"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "ButtonImport"
        __ctrl.Text = "Import"
        __ctrl.Visible = False
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlPanelButtons() As Global.TCAdmin.SDK.Web.UI.Panel
        Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.Panel()
        Me.PanelButtons = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "PanelButtons"
        __ctrl.HorizontalAlign = Global.System.Web.UI.WebControls.HorizontalAlign.Center
        Dim message As Global.TCAdmin.SDK.Web.UI.Message
        Dim buttonBackCtrl, buttonNextCtrl, buttonImportCtrl As Global.TCAdmin.SDK.Web.UI.Button
        Dim parser As Global.System.Web.UI.IParserAccessor = __ctrl
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                    <p>"))
        message = Me.__BuildControlMessage1()
        parser.AddParsedSubObject(message)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("</p>" & vbCrLf & "                    "))
        buttonBackCtrl = Me.__BuildControlButtonBack()
        parser.AddParsedSubObject(buttonBackCtrl)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                    "))
        buttonNextCtrl = Me.__BuildControlButtonNext()
        parser.AddParsedSubObject(buttonNextCtrl)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                    "))
        buttonImportCtrl = Me.__BuildControlButtonImport()
        parser.AddParsedSubObject(buttonImportCtrl)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                "))
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlPanelConfiguration() As Global.TCAdmin.SDK.Web.UI.Panel
        Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.Panel()
        Me.PanelConfiguration = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "PanelConfiguration"
        Dim labelStep As Global.TCAdmin.SDK.Web.UI.Label
        Dim placeHolderSource, placeHolderUsers As Global.TCAdmin.SDK.Web.UI.PlaceHolder
        Dim panelButtonsCtrl As Global.TCAdmin.SDK.Web.UI.Panel
        Dim parser As Global.System.Web.UI.IParserAccessor = __ctrl
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(553, 271, True))
        labelStep = Me.__BuildControlLabelStepInfo()
        parser.AddParsedSubObject(labelStep)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(824, 384, True))
        placeHolderSource = Me.__BuildControlPlaceHolder1()
        parser.AddParsedSubObject(placeHolderSource)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "    "))
        placeHolderUsers = Me.__BuildControlPlaceHolder2()
        parser.AddParsedSubObject(placeHolderUsers)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "        <tr>" & vbCrLf & "            <td class=""TCAdmin_VerticalSpacer"" colspan=""2"">" & vbCrLf & "            </td>" & vbCrLf & "        </tr>" & vbCrLf & "        <tr>" & vbCrLf & "            <td colspan=""2"">" & vbCrLf & "                "))
        panelButtonsCtrl = Me.__BuildControlPanelButtons()
        parser.AddParsedSubObject(panelButtonsCtrl)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "            </td>" & vbCrLf & "        </tr>" & vbCrLf & "    </table>" & vbCrLf & "</div>" & vbCrLf))
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlRadScriptBlock1() As Global.Telerik.Web.UI.RadScriptBlock
        Dim __ctrl As New Global.Telerik.Web.UI.RadScriptBlock()
        Me.RadScriptBlock1 = __ctrl
        __ctrl.ID = "RadScriptBlock1"
        __ctrl.SetRenderMethodDelegate(New Global.System.Web.UI.RenderMethod(AddressOf Me.__RenderRadScriptBlock1))
        Return __ctrl
    End Function

    Private Sub __RenderRadScriptBlock1(ByVal __w As Global.System.Web.UI.HtmlTextWriter, ByVal parameterContainer As Global.System.Web.UI.Control)
        Me.WriteUTF8ResourceString(__w, 1208, 492, True)
        __w.Write(Me.HiddenFieldUnselectable.ClientID)
        __w.Write(""").value.split("":"");" & vbCrLf & "            eventArgs.set_cancel(Array.indexOf(data, eventArgs.get_itemIndexHierarchical()) >= 0 && eventArgs.get_tableView().get_currentPageIndex() == 0);" & vbCrLf & "        }" & vbCrLf & "    </script>" & vbCrLf)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControlTree(ByVal __ctrl As interface_base_usercontrols_importv1users_ascx)
        Dim panelConfigurationCtrl As Global.TCAdmin.SDK.Web.UI.Panel = Me.__BuildControlPanelConfiguration()
        Dim scriptBlock As Global.Telerik.Web.UI.RadScriptBlock
        Dim parser As Global.System.Web.UI.IParserAccessor = __ctrl
        parser.AddParsedSubObject(panelConfigurationCtrl)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf))
        scriptBlock = Me.__BuildControlRadScriptBlock1()
        parser.AddParsedSubObject(scriptBlock)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize()
        Me.SetStringResourcePointer(__stringResource, 0)
        Me.__BuildControlTree(Me)
    End Sub
End Class
End Namespace
