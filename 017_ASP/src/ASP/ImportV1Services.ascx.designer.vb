Option Strict On
Option Explicit On

Namespace ASP

<Global.System.Runtime.CompilerServices.CompilerGlobalScope()>
Public Class interface_gamehosting_usercontrols_importv1services_ascx
    Inherits Global.Web.GameHosting.ImportV1Services1

    Private Shared __initialized As Boolean

    Private Shared __stringResource As Object

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Public Sub New()
        MyBase.New()
        Me.AppRelativeVirtualPath = "~/Interface/GameHosting/UserControls/ImportV1Services.ascx"
        If Not __initialized Then
            __stringResource = Me.ReadStringResource()
            __initialized = True
        End If
    End Sub

    '''<summary>
    '''Profile property.
    '''</summary>
    '''<remarks>
    '''Auto-generated property.
    '''</remarks>
    Protected Shadows ReadOnly Property Profile() As Global.System.Web.Profile.DefaultProfile
        Get
            Return CType(Me.Context.Profile, Global.System.Web.Profile.DefaultProfile)
        End Get
    End Property

    Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
        Get
            Return False
        End Get
    End Property

    '''<summary>
    '''ApplicationInstance property.
    '''</summary>
    '''<remarks>
    '''Auto-generated property.
    '''</remarks>
    Protected Shadows ReadOnly Property ApplicationInstance() As Global.ASP.global_asax
        Get
            Return CType(Me.Context.ApplicationInstance, Global.ASP.global_asax)
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelStepInfo() As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Label = New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelStepInfo = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelStepInfo"
        __ctrl.HtmlEncode = False
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelV1DBMS() As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Label = New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelV1DBMS = __ctrl
        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelV1DBMS"
        __ctrl.Text = "v1 DBMS:"
        __ctrl.EnableViewState = False
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control3() As Global.System.Web.UI.WebControls.ListItem
        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem = New Global.System.Web.UI.WebControls.ListItem()
        __ctrl.Value = "MSACCESS"
        __ctrl.Text = "Microsoft Access"
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control4() As Global.System.Web.UI.WebControls.ListItem
        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem = New Global.System.Web.UI.WebControls.ListItem()
        __ctrl.Value = "MYSQL"
        __ctrl.Text = "MySQL"
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control2(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)
        Dim __ctrl1 As Global.System.Web.UI.WebControls.ListItem = Me.__BuildControl__control3()
        __ctrl.Add(__ctrl1)
        Dim __ctrl2 As Global.System.Web.UI.WebControls.ListItem = Me.__BuildControl__control4()
        __ctrl.Add(__ctrl2)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlDropDownListV1DBMS() As Global.TCAdmin.SDK.Web.UI.DropDownList
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.DropDownList = New Global.TCAdmin.SDK.Web.UI.DropDownList()
        Me.DropDownListV1DBMS = __ctrl
        __ctrl.SkinID = "DropDownList"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "DropDownListV1DBMS"
        __ctrl.AutoPostBack = True
        Me.__BuildControl__control2(__ctrl.Items)
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelV1DatabaseFile() As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Label = New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelV1DatabaseFile = __ctrl
        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelV1DatabaseFile"
        __ctrl.Text = "Database File:"
        __ctrl.EnableViewState = False
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control6() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldName")
        Dim __ctrl1 As Global.TCAdmin.SDK.Web.UI.Label = Me.__BuildControlLabelV1DatabaseFile()
        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(__ctrl1)
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTextBoxV1DatabaseFile() As Global.TCAdmin.SDK.Web.UI.TextBox
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.TextBox = New Global.TCAdmin.SDK.Web.UI.TextBox()
        Me.TextBoxV1DatabaseFile = __ctrl
        __ctrl.SkinID = "TextBox"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "TextBoxV1DatabaseFile"
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control7() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldValue")
        Dim __ctrl1 As Global.TCAdmin.SDK.Web.UI.TextBox = Me.__BuildControlTextBoxV1DatabaseFile()
        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(__ctrl1)
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control5(ByVal __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCellCollection)
        Dim __ctrl1 As Global.System.Web.UI.HtmlControls.HtmlTableCell = Me.__BuildControl__control6()
        __ctrl.Add(__ctrl1)
        Dim __ctrl2 As Global.System.Web.UI.HtmlControls.HtmlTableCell = Me.__BuildControl__control7()
        __ctrl.Add(__ctrl2)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTRMicrosoftAccessInfo() As Global.System.Web.UI.HtmlControls.HtmlTableRow
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableRow = New Global.System.Web.UI.HtmlControls.HtmlTableRow()
        Me.TRMicrosoftAccessInfo = __ctrl
        __ctrl.ID = "TRMicrosoftAccessInfo"
        Me.__BuildControl__control5(__ctrl.Cells)
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control9() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldName")
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabel64bit() As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Label = New Global.TCAdmin.SDK.Web.UI.Label()
        Me.Label64bit = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "Label64bit"
        __ctrl.CssClass = "LabelOff"
        __ctrl.HtmlEncode = False
        __ctrl.Text = "There are no Microsoft Access ODBC drivers for Windows 64bit.<br/>Convert your database to MySQL using <a class='HyperLink' href='http://dev.mysql.com/downloads/gui-tools/5.0.html' target='_blank'>MySQL Migration Tool</a> or <a href='http://docs.example/Disable_64bit_.NET' target='_blank' class='HyperLink'>disable .NET 64bit</a> temporarily."
        __ctrl.EnableViewState = False
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control10() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldValue")
        Dim __ctrl1 As Global.TCAdmin.SDK.Web.UI.Label = Me.__BuildControlLabel64bit()
        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(__ctrl1)
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control8(ByVal __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCellCollection)
        Dim __ctrl1 As Global.System.Web.UI.HtmlControls.HtmlTableCell = Me.__BuildControl__control9()
        __ctrl.Add(__ctrl1)
        Dim __ctrl2 As Global.System.Web.UI.HtmlControls.HtmlTableCell = Me.__BuildControl__control10()
        __ctrl.Add(__ctrl2)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTRAccess64bit() As Global.System.Web.UI.HtmlControls.HtmlTableRow
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableRow = New Global.System.Web.UI.HtmlControls.HtmlTableRow()
        Me.TRAccess64bit = __ctrl
        __ctrl.ID = "TRAccess64bit"
        Me.__BuildControl__control8(__ctrl.Cells)
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelMySqlServer() As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Label = New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelMySqlServer = __ctrl
        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelMySqlServer"
        __ctrl.Text = "MySQL Server:"
        __ctrl.EnableViewState = False
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTextBoxMySqlServer() As Global.TCAdmin.SDK.Web.UI.TextBox
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.TextBox = New Global.TCAdmin.SDK.Web.UI.TextBox()
        Me.TextBoxMySqlServer = __ctrl
        __ctrl.SkinID = "TextBox"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "TextBoxMySqlServer"
        __ctrl.Text = ""
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelMySqlUser() As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Label = New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelMySqlUser = __ctrl
        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelMySqlUser"
        __ctrl.Text = "Database User:"
        __ctrl.EnableViewState = False
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTextBoxMySqlUser() As Global.TCAdmin.SDK.Web.UI.TextBox
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.TextBox = New Global.TCAdmin.SDK.Web.UI.TextBox()
        Me.TextBoxMySqlUser = __ctrl
        __ctrl.SkinID = "TextBox"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "TextBoxMySqlUser"
        __ctrl.Text = ""
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelMySqlPassword() As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Label = New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelMySqlPassword = __ctrl
        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelMySqlPassword"
        __ctrl.Text = "Database Password:"
        __ctrl.EnableViewState = False
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTextBoxMySqlPassword() As Global.TCAdmin.SDK.Web.UI.TextBox
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.TextBox = New Global.TCAdmin.SDK.Web.UI.TextBox()
        Me.TextBoxMySqlPassword = __ctrl
        __ctrl.SkinID = "TextBox"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "TextBoxMySqlPassword"
        __ctrl.TextMode = Global.System.Web.UI.WebControls.TextBoxMode.Password
        __ctrl.Text = ""
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelMySqlDatabase() As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Label = New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelMySqlDatabase = __ctrl
        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelMySqlDatabase"
        __ctrl.Text = "Database Name:"
        __ctrl.EnableViewState = False
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTextBoxMySqlDatabase() As Global.TCAdmin.SDK.Web.UI.TextBox
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.TextBox = New Global.TCAdmin.SDK.Web.UI.TextBox()
        Me.TextBoxMySqlDatabase = __ctrl
        __ctrl.SkinID = "TextBox"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "TextBoxMySqlDatabase"
        __ctrl.Text = ""
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPlaceHolderMySqlInfo() As Global.TCAdmin.SDK.Web.UI.PlaceHolder
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.PlaceHolder = New Global.TCAdmin.SDK.Web.UI.PlaceHolder()
        Me.PlaceHolderMySqlInfo = __ctrl
        __ctrl.ID = "PlaceHolderMySqlInfo"
        __ctrl.Visible = False
        Dim __ctrl1 As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl2 As Global.TCAdmin.SDK.Web.UI.TextBox
        Dim __ctrl3 As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl4 As Global.TCAdmin.SDK.Web.UI.TextBox
        Dim __ctrl5 As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl6 As Global.TCAdmin.SDK.Web.UI.TextBox
        Dim __ctrl7 As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl8 As Global.TCAdmin.SDK.Web.UI.TextBox
        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "            <tr>" & vbCrLf & "                <td class=""FieldName"">" & vbCrLf & "                    "))
        __ctrl1 = Me.__BuildControlLabelMySqlServer()
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                </td>" & vbCrLf & "                <td class=""FieldValue"">" & vbCrLf & "                    "))
        __ctrl2 = Me.__BuildControlTextBoxMySqlServer()
        __parser.AddParsedSubObject(__ctrl2)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                </td>" & vbCrLf & "            </tr>" & vbCrLf & "            <tr>" & vbCrLf & "                <td class=""FieldName"">" & vbCrLf & "                    "))
        __ctrl3 = Me.__BuildControlLabelMySqlUser()
        __parser.AddParsedSubObject(__ctrl3)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                </td>" & vbCrLf & "                <td class=""FieldValue"">" & vbCrLf & "                    "))
        __ctrl4 = Me.__BuildControlTextBoxMySqlUser()
        __parser.AddParsedSubObject(__ctrl4)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                </td>" & vbCrLf & "            </tr>" & vbCrLf & "            <tr>" & vbCrLf & "                <td class=""FieldName"">" & vbCrLf & "                    "))
        __ctrl5 = Me.__BuildControlLabelMySqlPassword()
        __parser.AddParsedSubObject(__ctrl5)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                </td>" & vbCrLf & "                <td class=""FieldValue"">" & vbCrLf & "                    "))
        __ctrl6 = Me.__BuildControlTextBoxMySqlPassword()
        __parser.AddParsedSubObject(__ctrl6)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                </td>" & vbCrLf & "            </tr>" & vbCrLf & "            <tr>" & vbCrLf & "                <td class=""FieldName"">" & vbCrLf & "                    "))
        __ctrl7 = Me.__BuildControlLabelMySqlDatabase()
        __parser.AddParsedSubObject(__ctrl7)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                </td>" & vbCrLf & "                <td class=""FieldValue"">" & vbCrLf & "                    "))
        __ctrl8 = Me.__BuildControlTextBoxMySqlDatabase()
        __parser.AddParsedSubObject(__ctrl8)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                </td>" & vbCrLf & "            </tr>" & vbCrLf & "        "))
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPlaceHolder1() As Global.TCAdmin.SDK.Web.UI.PlaceHolder
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.PlaceHolder = New Global.TCAdmin.SDK.Web.UI.PlaceHolder()
        Me.PlaceHolder1 = __ctrl
        __ctrl.ID = "PlaceHolder1"
        Dim __ctrl1 As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl2 As Global.TCAdmin.SDK.Web.UI.DropDownList
        Dim __ctrl3, __ctrl4 As Global.System.Web.UI.HtmlControls.HtmlTableRow
        Dim __ctrl5 As Global.TCAdmin.SDK.Web.UI.PlaceHolder
        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "            <tr>" & vbCrLf & "                <td class=""FieldName"">"))
        __ctrl1 = Me.__BuildControlLabelV1DBMS()
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("</td>" & vbCrLf & "                <td class=""FieldValue"">"))
        __ctrl2 = Me.__BuildControlDropDownListV1DBMS()
        __parser.AddParsedSubObject(__ctrl2)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("</td>" & vbCrLf & "            </tr>" & vbCrLf & "            "))
        __ctrl3 = Me.__BuildControlTRMicrosoftAccessInfo()
        __parser.AddParsedSubObject(__ctrl3)
        __ctrl4 = Me.__BuildControlTRAccess64bit()
        __parser.AddParsedSubObject(__ctrl4)
        __ctrl5 = Me.__BuildControlPlaceHolderMySqlInfo()
        __parser.AddParsedSubObject(__ctrl5)
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelV2Server() As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Label = New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelV2Server = __ctrl
        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelV2Server"
        __ctrl.Text = "v2 Server:"
        __ctrl.EnableViewState = False
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlDropDownListV2Server() As Global.TCAdmin.SDK.Web.UI.DropDownList
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.DropDownList = New Global.TCAdmin.SDK.Web.UI.DropDownList()
        Me.DropDownListV2Server = __ctrl
        __ctrl.SkinID = "DropDownList"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "DropDownListV2Server"
        __ctrl.DataValueField = "ServerId"
        __ctrl.DataTextField = "Name"
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelV1Server() As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Label = New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelV1Server = __ctrl
        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelV1Server"
        __ctrl.Text = "v1 Server:"
        __ctrl.EnableViewState = False
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlDropDownListV1Server() As Global.TCAdmin.SDK.Web.UI.DropDownList
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.DropDownList = New Global.TCAdmin.SDK.Web.UI.DropDownList()
        Me.DropDownListV1Server = __ctrl
        __ctrl.SkinID = "DropDownList"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "DropDownListV1Server"
        __ctrl.DataValueField = "SERVER_ID"
        __ctrl.DataTextField = "DISPLAY_NAME"
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPlaceHolder2() As Global.TCAdmin.SDK.Web.UI.PlaceHolder
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.PlaceHolder = New Global.TCAdmin.SDK.Web.UI.PlaceHolder()
        Me.PlaceHolder2 = __ctrl
        __ctrl.ID = "PlaceHolder2"
        __ctrl.Visible = False
        Dim __ctrl1 As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl2 As Global.TCAdmin.SDK.Web.UI.DropDownList
        Dim __ctrl3 As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl4 As Global.TCAdmin.SDK.Web.UI.DropDownList
        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "            <tr>" & vbCrLf & "                <td class=""FieldName"">"))
        __ctrl1 = Me.__BuildControlLabelV2Server()
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("</td>" & vbCrLf & "                <td class=""FieldValue"">"))
        __ctrl2 = Me.__BuildControlDropDownListV2Server()
        __parser.AddParsedSubObject(__ctrl2)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("</td>" & vbCrLf & "            </tr>" & vbCrLf & "            <tr>" & vbCrLf & "                <td class=""FieldName"">"))
        __ctrl3 = Me.__BuildControlLabelV1Server()
        __parser.AddParsedSubObject(__ctrl3)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("</td>" & vbCrLf & "                <td class=""FieldValue"">"))
        __ctrl4 = Me.__BuildControlDropDownListV1Server()
        __parser.AddParsedSubObject(__ctrl4)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("</td>" & vbCrLf & "            </tr>" & vbCrLf & "        "))
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlCheckBoxDeleteFromV1() As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.CheckBox = New Global.TCAdmin.SDK.Web.UI.CheckBox()
        Me.CheckBoxDeleteFromV1 = __ctrl
        __ctrl.SkinID = "CheckBox"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "CheckBoxDeleteFromV1"
        __ctrl.Text = "Delete from v1 database"
        __ctrl.ToolTip = "Delete the service from the v1 database after sucessfully importing to v2."
        __ctrl.Checked = True
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control13() As Global.Telerik.Web.UI.GridClientSelectColumn
        Dim __ctrl As Global.Telerik.Web.UI.GridClientSelectColumn = New Global.Telerik.Web.UI.GridClientSelectColumn()
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control14() As Global.Telerik.Web.UI.GridBoundColumn
        Dim __ctrl As Global.Telerik.Web.UI.GridBoundColumn = New Global.Telerik.Web.UI.GridBoundColumn()
        __ctrl.DataField = "SHORTNAME"
        __ctrl.HeaderText = "Game"
        __ctrl.UniqueName = "SHORTNAME"
        __ctrl.SortExpression = "SHORTNAME"
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control15() As Global.Telerik.Web.UI.GridBoundColumn
        Dim __ctrl As Global.Telerik.Web.UI.GridBoundColumn = New Global.Telerik.Web.UI.GridBoundColumn()
        __ctrl.DataField = "SERVICE_ID"
        __ctrl.HeaderText = "Id"
        __ctrl.UniqueName = "SERVICE_ID"
        __ctrl.SortExpression = "SERVICE_ID"
        __ctrl.Visible = False
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control16() As Global.Telerik.Web.UI.GridBoundColumn
        Dim __ctrl As Global.Telerik.Web.UI.GridBoundColumn = New Global.Telerik.Web.UI.GridBoundColumn()
        __ctrl.DataField = "SERVER_IP"
        __ctrl.HeaderText = "Server IP"
        __ctrl.UniqueName = "SERVER_IP"
        __ctrl.SortExpression = "SERVER_IP"
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control17() As Global.Telerik.Web.UI.GridBoundColumn
        Dim __ctrl As Global.Telerik.Web.UI.GridBoundColumn = New Global.Telerik.Web.UI.GridBoundColumn()
        __ctrl.DataField = "SERVER_PORT"
        __ctrl.HeaderText = "Server Port"
        __ctrl.UniqueName = "SERVER_PORT"
        __ctrl.SortExpression = "SERVER_PORT"
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control18() As Global.Telerik.Web.UI.GridBoundColumn
        Dim __ctrl As Global.Telerik.Web.UI.GridBoundColumn = New Global.Telerik.Web.UI.GridBoundColumn()
        __ctrl.DataField = "SLOTS"
        __ctrl.HeaderText = "Slots"
        __ctrl.UniqueName = "SLOTS"
        __ctrl.SortExpression = "SLOTS"
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control19() As Global.Telerik.Web.UI.GridBoundColumn
        Dim __ctrl As Global.Telerik.Web.UI.GridBoundColumn = New Global.Telerik.Web.UI.GridBoundColumn()
        __ctrl.DataField = "USER_ID"
        __ctrl.HeaderText = "User Id"
        __ctrl.UniqueName = "USER_ID"
        __ctrl.SortExpression = "USER_ID"
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control20() As Global.Telerik.Web.UI.GridBoundColumn
        Dim __ctrl As Global.Telerik.Web.UI.GridBoundColumn = New Global.Telerik.Web.UI.GridBoundColumn()
        __ctrl.DataField = "BILLING_ID"
        __ctrl.HeaderText = "Billing Id"
        __ctrl.UniqueName = "BILLING_ID"
        __ctrl.SortExpression = "BILLING_ID"
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control21() As Global.Telerik.Web.UI.GridBoundColumn
        Dim __ctrl As Global.Telerik.Web.UI.GridBoundColumn = New Global.Telerik.Web.UI.GridBoundColumn()
        __ctrl.DataField = "IMPORT_WARNING"
        __ctrl.HeaderText = "Import Warning"
        __ctrl.UniqueName = "IMPORT_WARNING"
        __ctrl.SortExpression = "IMPORT_WARNING"
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control12(ByVal __ctrl As Global.Telerik.Web.UI.GridColumnCollection)
        Dim __ctrl1 As Global.Telerik.Web.UI.GridClientSelectColumn = Me.__BuildControl__control13()
        __ctrl.Add(__ctrl1)
        Dim __ctrl2 As Global.Telerik.Web.UI.GridBoundColumn = Me.__BuildControl__control14()
        __ctrl.Add(__ctrl2)
        Dim __ctrl3 As Global.Telerik.Web.UI.GridBoundColumn = Me.__BuildControl__control15()
        __ctrl.Add(__ctrl3)
        Dim __ctrl4 As Global.Telerik.Web.UI.GridBoundColumn = Me.__BuildControl__control16()
        __ctrl.Add(__ctrl4)
        Dim __ctrl5 As Global.Telerik.Web.UI.GridBoundColumn = Me.__BuildControl__control17()
        __ctrl.Add(__ctrl5)
        Dim __ctrl6 As Global.Telerik.Web.UI.GridBoundColumn = Me.__BuildControl__control18()
        __ctrl.Add(__ctrl6)
        Dim __ctrl7 As Global.Telerik.Web.UI.GridBoundColumn = Me.__BuildControl__control19()
        __ctrl.Add(__ctrl7)
        Dim __ctrl8 As Global.Telerik.Web.UI.GridBoundColumn = Me.__BuildControl__control20()
        __ctrl.Add(__ctrl8)
        Dim __ctrl9 As Global.Telerik.Web.UI.GridBoundColumn = Me.__BuildControl__control21()
        __ctrl.Add(__ctrl9)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control11(ByVal __ctrl As Global.Telerik.Web.UI.GridTableView)
        __ctrl.CommandItemDisplay = Global.Telerik.Web.UI.GridCommandItemDisplay.None
        __ctrl.CurrentResetPageIndexAction = Global.Telerik.Web.UI.GridResetPageIndexAction.SetPageIndexToFirst
        __ctrl.DataKeyNames = New String() {"SERVICE_ID"}
        __ctrl.AllowPaging = False
        __ctrl.AllowSorting = True
        Me.__BuildControl__control12(__ctrl.Columns)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control23(ByVal __ctrl As Global.Telerik.Web.UI.GridSelecting)
        __ctrl.AllowRowSelect = True
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control24(ByVal __ctrl As Global.Telerik.Web.UI.GridScrolling)
        __ctrl.AllowScroll = True
        __ctrl.UseStaticHeaders = True
        __ctrl.SaveScrollPosition = True
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control25(ByVal __ctrl As Global.Telerik.Web.UI.GridClientEvents)
        __ctrl.OnGridCreated = ""
        __ctrl.OnRowMouseOver = "onRowMouseOverNoPointer"
        __ctrl.OnRowMouseOut = "onRowMouseOut"
        __ctrl.OnRowSelecting = "OnRowSelecting"
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control22(ByVal __ctrl As Global.Telerik.Web.UI.GridClientSettings)
        Me.__BuildControl__control23(__ctrl.Selecting)
        Me.__BuildControl__control24(__ctrl.Scrolling)
        Me.__BuildControl__control25(__ctrl.ClientEvents)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGridV1Services() As Global.TCAdmin.SDK.Web.UI.RadGrid
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.RadGrid = New Global.TCAdmin.SDK.Web.UI.RadGrid()
        Me.GridV1Services = __ctrl
        __ctrl.SkinID = "SimpleGrid"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "GridV1Services"
        __ctrl.AutoGenerateColumns = False
        __ctrl.GridLines = Global.System.Web.UI.WebControls.GridLines.None
        __ctrl.EnableLinqExpressions = False
        __ctrl.AllowMultiRowSelection = True
        Me.__BuildControl__control11(__ctrl.MasterTableView)
        Me.__BuildControl__control22(__ctrl.ClientSettings)
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlHiddenFieldUnselectable() As Global.TCAdmin.SDK.Web.UI.HiddenField
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.HiddenField = New Global.TCAdmin.SDK.Web.UI.HiddenField()
        Me.HiddenFieldUnselectable = __ctrl
        __ctrl.ID = "HiddenFieldUnselectable"
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPlaceHolder3() As Global.TCAdmin.SDK.Web.UI.PlaceHolder
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.PlaceHolder = New Global.TCAdmin.SDK.Web.UI.PlaceHolder()
        Me.PlaceHolder3 = __ctrl
        __ctrl.ID = "PlaceHolder3"
        __ctrl.Visible = False
        Dim __ctrl1 As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim __ctrl2 As Global.TCAdmin.SDK.Web.UI.RadGrid
        Dim __ctrl3 As Global.TCAdmin.SDK.Web.UI.HiddenField
        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "            <tr>" & vbCrLf & "                <td colspan=""2"">" & vbCrLf & "                    <table>" & vbCrLf & "                    <tr>" & vbCrLf & "                        <td class=""FieldName""></td>" & vbCrLf & "                        <td class=""FieldValue"">"))
        __ctrl1 = Me.__BuildControlCheckBoxDeleteFromV1()
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(13069, 327, True))
        __ctrl2 = Me.__BuildControlGridV1Services()
        __parser.AddParsedSubObject(__ctrl2)
        __ctrl3 = Me.__BuildControlHiddenFieldUnselectable()
        __parser.AddParsedSubObject(__ctrl3)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                </td>" & vbCrLf & "            </tr>" & vbCrLf & "        "))
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlMessage1() As Global.TCAdmin.SDK.Web.UI.Message
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Message = New Global.TCAdmin.SDK.Web.UI.Message()
        Me.Message1 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "Message1"
        __ctrl.UseToolTip = False
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlButtonBack() As Global.TCAdmin.SDK.Web.UI.Button
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Button = New Global.TCAdmin.SDK.Web.UI.Button()
        Me.ButtonBack = __ctrl
        __ctrl.SkinID = "NormalButton"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "ButtonBack"
        __ctrl.Text = "Back"
        __ctrl.Visible = False
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlButtonNext() As Global.TCAdmin.SDK.Web.UI.Button
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Button = New Global.TCAdmin.SDK.Web.UI.Button()
        Me.ButtonNext = __ctrl
        __ctrl.SkinID = "NormalButton"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "ButtonNext"
        __ctrl.Text = "Next"
        __ctrl.DefaultButton = True
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlButtonImport() As Global.TCAdmin.SDK.Web.UI.Button
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Button = New Global.TCAdmin.SDK.Web.UI.Button()
        Me.ButtonImport = __ctrl
        __ctrl.SkinID = "SaveButton"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "ButtonImport"
        __ctrl.Text = "Import"
        __ctrl.Visible = False
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPanelButtons() As Global.TCAdmin.SDK.Web.UI.Panel
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Panel = New Global.TCAdmin.SDK.Web.UI.Panel()
        Me.PanelButtons = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "PanelButtons"
        __ctrl.HorizontalAlign = Global.System.Web.UI.WebControls.HorizontalAlign.Center
        Dim __ctrl1 As Global.TCAdmin.SDK.Web.UI.Message
        Dim __ctrl2, __ctrl3, __ctrl4 As Global.TCAdmin.SDK.Web.UI.Button
        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                    <p>"))
        __ctrl1 = Me.__BuildControlMessage1()
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("</p>" & vbCrLf & "                    "))
        __ctrl2 = Me.__BuildControlButtonBack()
        __parser.AddParsedSubObject(__ctrl2)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                    "))
        __ctrl3 = Me.__BuildControlButtonNext()
        __parser.AddParsedSubObject(__ctrl3)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                    "))
        __ctrl4 = Me.__BuildControlButtonImport()
        __parser.AddParsedSubObject(__ctrl4)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                "))
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPanelConfiguration() As Global.TCAdmin.SDK.Web.UI.Panel
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Panel = New Global.TCAdmin.SDK.Web.UI.Panel()
        Me.PanelConfiguration = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "PanelConfiguration"
        Dim __ctrl1 As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl2, __ctrl3, __ctrl4 As Global.TCAdmin.SDK.Web.UI.PlaceHolder
        Dim __ctrl5 As Global.TCAdmin.SDK.Web.UI.Panel
        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(13396, 271, True))
        __ctrl1 = Me.__BuildControlLabelStepInfo()
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(13667, 392, True))
        __ctrl2 = Me.__BuildControlPlaceHolder1()
        __parser.AddParsedSubObject(__ctrl2)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        "))
        __ctrl3 = Me.__BuildControlPlaceHolder2()
        __parser.AddParsedSubObject(__ctrl3)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        "))
        __ctrl4 = Me.__BuildControlPlaceHolder3()
        __parser.AddParsedSubObject(__ctrl4)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "        <tr>" & vbCrLf & "            <td class=""SolneZa_VerticalSpacer"" colspan=""2"">" & vbCrLf & "            </td>" & vbCrLf & "        </tr>" & vbCrLf & "        <tr>" & vbCrLf & "            <td colspan=""2"">" & vbCrLf & "                "))
        __ctrl5 = Me.__BuildControlPanelButtons()
        __parser.AddParsedSubObject(__ctrl5)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "            </td>" & vbCrLf & "        </tr>" & vbCrLf & "    </table>" & vbCrLf & "</div>" & vbCrLf))
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadScriptBlock1() As Global.Telerik.Web.UI.RadScriptBlock
        Dim __ctrl As Global.Telerik.Web.UI.RadScriptBlock = New Global.Telerik.Web.UI.RadScriptBlock()
        Me.RadScriptBlock1 = __ctrl
        __ctrl.ID = "RadScriptBlock1"
        __ctrl.SetRenderMethodDelegate(New Global.System.Web.UI.RenderMethod(AddressOf Me.__RenderRadScriptBlock1))
        Return __ctrl
    End Function

    Private Sub __RenderRadScriptBlock1(ByVal __w As Global.System.Web.UI.HtmlTextWriter, ByVal parameterContainer As Global.System.Web.UI.Control)
        Me.WriteUTF8ResourceString(__w, 14059, 495, True)
        __w.Write(Me.HiddenFieldUnselectable.ClientID)
        __w.Write(""").value.split("":"");" & vbCrLf & "            eventArgs.set_cancel(Array.indexOf(data, eventArgs.get_itemIndexHierarchical()) >= 0 && eventArgs.get_tableView().get_currentPageIndex() == 0);" & vbCrLf & "        }" & vbCrLf & "    </script>" & vbCrLf)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControlTree(ByVal __ctrl As interface_gamehosting_usercontrols_importv1services_ascx)
        Dim __ctrl1 As Global.TCAdmin.SDK.Web.UI.Panel = Me.__BuildControlPanelConfiguration()
        Dim __ctrl2 As Global.Telerik.Web.UI.RadScriptBlock
        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf))
        __ctrl2 = Me.__BuildControlRadScriptBlock1()
        __parser.AddParsedSubObject(__ctrl2)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize()
        Me.SetStringResourcePointer(__stringResource, 0)
        Me.__BuildControlTree(Me)
    End Sub
End Class
End Namespace
