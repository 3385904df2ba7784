Imports Web.Base
Imports System.Web.UI

Namespace Global.ASP
<System.Runtime.CompilerServices.CompilerGlobalScope()>
Public Class interface_base_permissionsbuilder_aspx
    Inherits Web.Base.PermissionsBuilder
    Implements System.Web.SessionState.IRequiresSessionState, System.Web.SessionState.IReadOnlySessionState

    ''' <summary>
    ''' Shared across instances and filled once, by the first constructor call. The page draws no
    ''' text from a string resource, so it reads none.
    ''' </summary>
    Private Shared __initialized As Boolean
    Private Shared __fileDependencies As Object

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Sub New()
        Me.AppRelativeVirtualPath = "~/Interface/Base/PermissionsBuilder.aspx"
        If Not __initialized Then
            Dim dependencies(3) As String
            dependencies(0) = "~/Interface/Base/PermissionsBuilder.aspx"
            dependencies(1) = "~/App_Themes_Code/Default/Main.master"
            dependencies(2) = "~/Interface/Base/UserControls/SessionInformation.ascx"
            dependencies(3) = "~/Interface/Base/UserControls/PermissionInfo.ascx"
            __fileDependencies = Me.GetWrappedFileDependencies(dependencies)
            __initialized = True
        End If
        Me.Server.ScriptTimeout = 30000000
    End Sub

    Protected ReadOnly Property Profile() As System.Web.Profile.DefaultProfile
        Get
            Return CType(Me.Context.Profile, System.Web.Profile.DefaultProfile)
        End Get
    End Property

    ''' <summary>
    ''' False: Page_Load and similar handlers are not bound by name.
    ''' </summary>
    Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
        Get
            Return False
        End Get
    End Property

    Protected ReadOnly Property ApplicationInstance() As Global.ASP.global_asax
        Get
            Return CType(Me.Context.ApplicationInstance, Global.ASP.global_asax)
        End Get
    End Property

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTextBoxSource() As TCAdmin.SDK.Web.UI.TextBox
        Dim ctrl As New TCAdmin.SDK.Web.UI.TextBox()
        Me.TextBoxSource = ctrl
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "TextBoxSource"
        ctrl.TextMode = WebControls.TextBoxMode.MultiLine
        ctrl.Columns = 100
        ctrl.Height = New WebControls.Unit(100, WebControls.UnitType.Pixel)
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTextBoxUpdatedSource() As TCAdmin.SDK.Web.UI.TextBox
        Dim ctrl As New TCAdmin.SDK.Web.UI.TextBox()
        Me.TextBoxUpdatedSource = ctrl
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "TextBoxUpdatedSource"
        ctrl.TextMode = WebControls.TextBoxMode.MultiLine
        ctrl.Columns = 100
        ctrl.Height = New WebControls.Unit(100, WebControls.UnitType.Pixel)
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlButtonParse() As TCAdmin.SDK.Web.UI.Button
        Dim ctrl As New TCAdmin.SDK.Web.UI.Button()
        Me.ButtonParse = ctrl
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "ButtonParse"
        ctrl.Text = "Parse"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlButtonGetSource() As TCAdmin.SDK.Web.UI.Button
        Dim ctrl As New TCAdmin.SDK.Web.UI.Button()
        Me.ButtonGetSource = ctrl
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "ButtonGetSource"
        ctrl.Text = "Get Source"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlButtonAddGroup() As TCAdmin.SDK.Web.UI.Button
        Dim ctrl As New TCAdmin.SDK.Web.UI.Button()
        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "ButtonAddGroup"
        ctrl.Text = "Add Group"
        AddHandler ctrl.Click, AddressOf Me.ButtonAddGroup_Click
        Return ctrl
    End Function

    ''' <summary>
    ''' The groups' header: the table's start and the Add Group button.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControlHeaderTemplate(ByVal __ctrl As Control)
        Dim parser As IParserAccessor = __ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                <table border=""0"">" & vbCrLf & "                                    <tr>" & vbCrLf & "                                        <td colspan=""2"">"))
        parser.AddParsedSubObject(Me.__BuildControlButtonAddGroup())
        parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                                    </tr>" & vbCrLf & "                            "))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPermissionInfo1() As interface_base_usercontrols_permissioninfo_ascx
        Dim ctrl As New interface_base_usercontrols_permissioninfo_ascx()
        ctrl.TemplateControl = Me
        ctrl.InitializeAsUserControl(Me.Page)
        ctrl.ID = "PermissionInfo1"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControlPermissionTemplate(ByVal __ctrl As Control)
        Dim parser As IParserAccessor = __ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                "))
        parser.AddParsedSubObject(Me.__BuildControlPermissionInfo1())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            "))
    End Sub

    ''' <summary>
    ''' A group's permissions; the code-behind gives it its data source.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRepeaterPermissions() As WebControls.Repeater
        Dim ctrl As New WebControls.Repeater()
        ctrl.TemplateControl = Me
        ctrl.ItemTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf Me.__BuildControlPermissionTemplate))
        ctrl.ID = "RepeaterPermissions"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlButtonAddPermission() As TCAdmin.SDK.Web.UI.Button
        Dim ctrl As New TCAdmin.SDK.Web.UI.Button()
        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "ButtonAddPermission"
        ctrl.CommandName = "AddPermission"
        ctrl.Text = "Add Permission"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlButtonDeleteGroup() As TCAdmin.SDK.Web.UI.Button
        Dim ctrl As New TCAdmin.SDK.Web.UI.Button()
        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "ButtonDeleteGroup"
        ctrl.CommandName = "DeleteGroup"
        ctrl.Text = "Delete Group"
        Return ctrl
    End Function

    ''' <summary>
    ''' One group's row: its permissions, then its Add Permission and Delete Group buttons. The
    ''' alternating rows differ only in their first cell's background.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControlGroupRow(ByVal __ctrl As Control, ByVal firstCell As String)
        Dim parser As IParserAccessor = __ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                <tr>" & vbCrLf & "                                    " & firstCell & vbCrLf & "                                        "))
        parser.AddParsedSubObject(Me.__BuildControlRepeaterPermissions())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    </td>" & vbCrLf & "                                    <td>" & vbCrLf & "                                        "))
        parser.AddParsedSubObject(Me.__BuildControlButtonAddPermission())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        "))
        parser.AddParsedSubObject(Me.__BuildControlButtonDeleteGroup())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    </td>" & vbCrLf & "                                </tr>" & vbCrLf & "                            "))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControlItemTemplate(ByVal __ctrl As Control)
        Me.__BuildControlGroupRow(__ctrl, "<td>")
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControlAlternatingItemTemplate(ByVal __ctrl As Control)
        Me.__BuildControlGroupRow(__ctrl, "<td style=""background-color:Yellow"">")
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControlFooterTemplate(ByVal __ctrl As Control)
        Dim parser As IParserAccessor = __ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                </table>" & vbCrLf & "                            "))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRepeaterGroups() As WebControls.Repeater
        Dim ctrl As New WebControls.Repeater()
        Me.RepeaterGroups = ctrl
        ctrl.HeaderTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf Me.__BuildControlHeaderTemplate))
        ctrl.ItemTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf Me.__BuildControlItemTemplate))
        ctrl.AlternatingItemTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf Me.__BuildControlAlternatingItemTemplate))
        ctrl.FooterTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf Me.__BuildControlFooterTemplate))
        ctrl.ID = "RepeaterGroups"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPanelContainer() As TCAdmin.SDK.Web.UI.Panel
        Dim ctrl As New TCAdmin.SDK.Web.UI.Panel()
        Me.PanelContainer = ctrl
        ctrl.SkinID = "Panel"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "PanelContainer"
        ctrl.IsHeaderContainer = True
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        <div>" & vbCrLf & "            <table>" & vbCrLf & "                <tr>" & vbCrLf & "                    <td>" & vbCrLf & "                        Source:<br />" & vbCrLf & "                        "))
        parser.AddParsedSubObject(Me.__BuildControlTextBoxSource())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                    <td>" & vbCrLf & "                        "))
        parser.AddParsedSubObject(Me.__BuildControlTextBoxUpdatedSource())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "                <tr>" & vbCrLf & "                    <td colspan=""3"" align=""center"">" & vbCrLf & "                        "))
        parser.AddParsedSubObject(Me.__BuildControlButtonParse())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        "))
        parser.AddParsedSubObject(Me.__BuildControlButtonGetSource())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "                <tr>" & vbCrLf & "                    <td colspan=""3"" align=""center"">" & vbCrLf & "                        "))
        parser.AddParsedSubObject(Me.__BuildControlRepeaterGroups())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "            </table>" & vbCrLf & "        </div>" & vbCrLf & "    "))
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControlContent10(ByVal __ctrl As Control)
        Dim parser As IParserAccessor = __ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
        parser.AddParsedSubObject(Me.__BuildControlPanelContainer())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControlTree(ByVal __ctrl As interface_base_permissionsbuilder_aspx)
        __ctrl.Title = ""
        __ctrl.MasterPageFile = "~/App_Themes_Code/Default/Main.master"
        __ctrl.ViewStateEncryptionMode = ViewStateEncryptionMode.Always
        __ctrl.EnableEventValidation = False
        __ctrl.EnableViewStateMac = True
        __ctrl.EnableViewState = True
        __ctrl.MaintainScrollPositionOnPostBack = True
        Me.InitializeCulture()
        ' Key must match a ContentPlaceHolder ID in Main.master, or the page fails when the master
        ' is applied.
        Me.AddContentTemplate("ContentPlaceHolderMain", New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf Me.__BuildControlContent10)))
        Dim parser As IParserAccessor = __ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize()
        Me.__BuildControlTree(Me)
        Me.AddWrappedFileDependencies(__fileDependencies)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Overrides Function GetTypeHashCode() As Integer
        ' Fixed per page type and part of view state validation.
        Return 1208655243
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Overrides Sub ProcessRequest(ByVal context As System.Web.HttpContext)
        MyBase.ProcessRequest(context)
    End Sub

End Class
End Namespace
