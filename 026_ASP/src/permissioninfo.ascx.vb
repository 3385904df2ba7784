' Builds a fixed user control that lays out a two-row HTML table with a module drop-down list, a
' permission drop-down list, two flag placeholders and a delete button. Each control is created
' and configured by its own builder function, which also stores it in a field inherited from the
' base class. These functions are called by the tree builder, which adds each control between
' literal markup fragments. When the framework initializes the control, it runs the tree builder
' after the base setup, so the controls exist before any later events run.
Namespace ASP

    <System.Runtime.CompilerServices.CompilerGlobalScope()>
    Public Class interface_base_usercontrols_permissioninfo_ascx
        Inherits Global.Web.Base.PermissionInfo

        ''' <summary>
        ''' Shared across all instances, so it flips to True on the first construction only and
        ''' stays set afterwards.
        ''' </summary>
        Private Shared __initialized As Boolean

        <System.Diagnostics.DebuggerNonUserCode()>
        Public Sub New()
            Me.AppRelativeVirtualPath = "~/Interface/Base/UserControls/PermissionInfo.ascx"
            If Not __initialized Then
                __initialized = True
            End If
        End Sub

        Protected ReadOnly Property Profile As System.Web.Profile.DefaultProfile
            Get
                ' DirectCast throws an InvalidCastException instead of returning Nothing if the
                ' current profile is not a DefaultProfile.
                Return DirectCast(Me.Context.Profile, System.Web.Profile.DefaultProfile)
            End Get
        End Property

        ''' <summary>
        ''' Returning False turns off automatic wiring of handlers by method name, such as
        ''' Page_Load, so any handler must be attached explicitly.
        ''' </summary>
        Protected Overrides ReadOnly Property SupportAutoEvents As Boolean
            Get
                Return False
            End Get
        End Property

        Protected ReadOnly Property ApplicationInstance As global_asax
            Get
                Return DirectCast(Me.Context.ApplicationInstance, global_asax)
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlDropDownListModule() As Global.TCAdmin.SDK.Web.UI.DropDownList
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.DropDownList()
            ' Storing the control in the inherited field lets base class code reach it by
            ' reference rather than through FindControl.
            DropDownListModule = ctrl
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "DropDownListModule"
            ctrl.DataValueField = "module_id"
            ctrl.DataTextField = "display_name"
            ' Changing the module choice posts the form back at once; the permission list below
            ' has no AutoPostBack, so its changes wait for the next postback.
            ctrl.AutoPostBack = True
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlPlaceHolderFlags() As Global.TCAdmin.SDK.Web.UI.PlaceHolder
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.PlaceHolder()
            PlaceHolderFlags = ctrl
            ctrl.ID = "PlaceHolderFlags"
            ctrl.FlagColumns = 4
            ' An assembly-qualified type name in "Type, Assembly" form, naming the flags
            ' enumeration the placeholder shows; the custom flags placeholder gets no type.
            ctrl.FlagType = "TCAdmin.SDK.Security.PermissionFlags, TCAdmin.SDK"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlButtonDeletePermission() As Global.TCAdmin.SDK.Web.UI.Button
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Button()
            ButtonDeletePermission = ctrl
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "ButtonDeletePermission"
            ' Clicking raises a Command event with this name, which also bubbles up so a
            ' containing control can recognize a delete request.
            ctrl.CommandName = "DeletePermission"
            ctrl.Text = "Delete Permission"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlDropDownListPermission() As Global.TCAdmin.SDK.Web.UI.DropDownList
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.DropDownList()
            DropDownListPermission = ctrl
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "DropDownListPermission"
            ctrl.DataValueField = "permission_id"
            ctrl.DataTextField = "display_name"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlPlaceHolderCustomFlags() As Global.TCAdmin.SDK.Web.UI.PlaceHolder
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.PlaceHolder()
            PlaceHolderCustomFlags = ctrl
            ctrl.ID = "PlaceHolderCustomFlags"
            ctrl.FlagColumns = 4
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControlTree(ByVal __ctrl As interface_base_usercontrols_permissioninfo_ascx)
            Dim moduleList As Global.TCAdmin.SDK.Web.UI.DropDownList
            Dim flags As Global.TCAdmin.SDK.Web.UI.PlaceHolder
            Dim deleteButton As Global.TCAdmin.SDK.Web.UI.Button
            Dim permissionList As Global.TCAdmin.SDK.Web.UI.DropDownList
            Dim customFlags As Global.TCAdmin.SDK.Web.UI.PlaceHolder
            ' Children are added through IParserAccessor in document order, so literals and
            ' controls must be added alternately in exactly this sequence or the table markup
            ' breaks apart.
            Dim parser As System.Web.UI.IParserAccessor = __ctrl
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "<table border=""0"" style=""border-bottom:1px solid;"">" & vbCrLf & "    <tr>" & vbCrLf & "        <td>Module:</td>" & vbCrLf & "        <td>"))
            moduleList = __BuildControlDropDownListModule()
            parser.AddParsedSubObject(moduleList)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl("</td>" & vbCrLf & "        <td>Flags:</td>" & vbCrLf & "        <td>"))
            flags = __BuildControlPlaceHolderFlags()
            parser.AddParsedSubObject(flags)
            ' rowspan="2" makes the delete button's cell span both table rows, which is why the
            ' second row ends with an empty cell.
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl("</td>" & vbCrLf & "        <td rowspan=""2"">"))
            deleteButton = __BuildControlButtonDeletePermission()
            parser.AddParsedSubObject(deleteButton)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl("</td>" & vbCrLf & "    </tr>" & vbCrLf & "    <tr>" & vbCrLf & "        <td>Permission:</td>" & vbCrLf & "        <td>"))
            permissionList = __BuildControlDropDownListPermission()
            parser.AddParsedSubObject(permissionList)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl("</td>" & vbCrLf & "        <td>Custom Flags:</td>" & vbCrLf & "        <td>"))
            customFlags = __BuildControlPlaceHolderCustomFlags()
            parser.AddParsedSubObject(customFlags)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl("</td>" & vbCrLf & "        <td></td>" & vbCrLf & "    </tr>" & vbCrLf & "</table>" & vbCrLf))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Protected Overrides Sub FrameworkInitialize()
            ' The base setup runs first and the controls are added afterwards, so they are in
            ' place before Init and view state loading.
            MyBase.FrameworkInitialize()
            __BuildControlTree(Me)
        End Sub

    End Class

End Namespace
