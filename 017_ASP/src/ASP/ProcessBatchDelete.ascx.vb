' Builds the fixed layout of a user control that shows three table rows: a server picker, a game
' drop-down and a multi-select list of services. FrameworkInitialize runs the base initialization
' and then __BuildControlTree. That method calls the __BuildControl functions in on-page order and
' places each returned control between literal HTML fragments. Each builder creates one control,
' stores it in the inherited member of the same name, configures it and returns it. The literals
' open and close only <tr> and <td> elements, so the markup makes valid HTML only when the host
' places this control inside a <table>.
Imports System.Web.Profile
Imports System.Web.UI

Namespace ASP
    <System.Runtime.CompilerServices.CompilerGlobalScope>
    Public Class interface_gamehosting_usercontrols_processbatchdelete_ascx
        Inherits Global.Web.GameHosting.ProcessBatchDelete

        ''' <summary>
        ''' Shared by every instance, so it turns True on the first construction in the application
        ''' domain and stays True.
        ''' </summary>
        Private Shared __initialized As Boolean

        <DebuggerNonUserCode>
        Public Sub New()
            ' Relative URLs and paths inside this control resolve against
            ' ~/Interface/GameHosting/UserControls/ rather than the hosting page's folder.
            Me.AppRelativeVirtualPath = "~/Interface/GameHosting/UserControls/ProcessBatchDelete.ascx"
            If Not __initialized Then
                __initialized = True
            End If
        End Sub

        ''' <summary>
        ''' CType throws InvalidCastException if the request's profile object is not a
        ''' DefaultProfile, and returns Nothing if there is no profile.
        ''' </summary>
        Protected ReadOnly Property Profile As DefaultProfile
            Get
                Return CType(Me.Context.Profile, DefaultProfile)
            End Get
        End Property

        ''' <summary>
        ''' Returning False stops ASP.NET from wiring handlers such as Page_Load by name, so any
        ''' event handling must be attached explicitly.
        ''' </summary>
        Protected Overrides ReadOnly Property SupportAutoEvents As Boolean
            Get
                Return False
            End Get
        End Property

        Protected ReadOnly Property ApplicationInstance As global_asax
            Get
                ' This cast fails if the running HttpApplication is not a global_asax instance.
                Return CType(Me.Context.ApplicationInstance, global_asax)
            End Get
        End Property

        <DebuggerNonUserCode>
        Private Function __BuildControlLabelServers() As Global.TCAdmin.SDK.Web.UI.Label
            Dim labelCtrl As Global.TCAdmin.SDK.Web.UI.Label = New Global.TCAdmin.SDK.Web.UI.Label()
            LabelServers = labelCtrl
            ' SkinID and ApplyStyleSheetSkin come before the explicit property assignments, so
            ' values set below, such as ID and Text, override anything the theme skin supplies.
            labelCtrl.SkinID = "Label"
            labelCtrl.ApplyStyleSheetSkin(Me.Page)
            labelCtrl.ID = "LabelServers"
            labelCtrl.Text = "Server:"
            ' The caption is rebuilt with the same text on every request, so it does not need to
            ' be stored in view state.
            labelCtrl.EnableViewState = False
            Return labelCtrl
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControlServers1() As interface_base_usercontrols_objectselection_servers_ascx
            Dim serversCtrl As interface_base_usercontrols_objectselection_servers_ascx = New interface_base_usercontrols_objectselection_servers_ascx()
            Servers1 = serversCtrl
            ' The nested user control is attached to the page before its properties are set, so it
            ' can initialize as a child of that page.
            serversCtrl.InitializeAsUserControl(Me.Page)
            serversCtrl.ID = "Servers1"
            serversCtrl.AutoDataBind = False
            ' Changing the server selection posts the form back immediately instead of waiting for
            ' a submit button.
            serversCtrl.AutoPostBack = True
            Return serversCtrl
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControlLabelGame() As Global.TCAdmin.SDK.Web.UI.Label
            Dim labelCtrl As Global.TCAdmin.SDK.Web.UI.Label = New Global.TCAdmin.SDK.Web.UI.Label()
            LabelGame = labelCtrl
            labelCtrl.SkinID = "Label"
            labelCtrl.ApplyStyleSheetSkin(Me.Page)
            labelCtrl.ID = "LabelGame"
            labelCtrl.Text = "Game:"
            labelCtrl.EnableViewState = False
            Return labelCtrl
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControlDropDownListGame() As Global.TCAdmin.SDK.Web.UI.DropDownList
            Dim dropDownCtrl As Global.TCAdmin.SDK.Web.UI.DropDownList = New Global.TCAdmin.SDK.Web.UI.DropDownList()
            DropDownListGame = dropDownCtrl
            dropDownCtrl.SkinID = "DropDownList"
            dropDownCtrl.ApplyStyleSheetSkin(Me.Page)
            dropDownCtrl.ID = "DropDownListGame"
            dropDownCtrl.AutoPostBack = True
            ' Items show each bound object's NameWithOperatingSystem and carry its GameId as the
            ' value. No data source is assigned here, so the list stays empty until a source is
            ' set and DataBind is called.
            dropDownCtrl.DataTextField = "NameWithOperatingSystem"
            dropDownCtrl.DataValueField = "GameId"
            Return dropDownCtrl
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControlLabelServices() As Global.TCAdmin.SDK.Web.UI.Label
            Dim labelCtrl As Global.TCAdmin.SDK.Web.UI.Label = New Global.TCAdmin.SDK.Web.UI.Label()
            LabelServices = labelCtrl
            labelCtrl.SkinID = "Label"
            labelCtrl.ApplyStyleSheetSkin(Me.Page)
            labelCtrl.ID = "LabelServices"
            labelCtrl.Text = "Services:"
            labelCtrl.EnableViewState = False
            Return labelCtrl
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControlListBoxServices() As Global.TCAdmin.SDK.Web.UI.ListBox
            Dim listBoxCtrl As Global.TCAdmin.SDK.Web.UI.ListBox = New Global.TCAdmin.SDK.Web.UI.ListBox()
            ListBoxServices = listBoxCtrl
            listBoxCtrl.SkinID = "ListBox"
            listBoxCtrl.ApplyStyleSheetSkin(Me.Page)
            ' The raw style attribute is written to the rendered element unchanged, which keeps
            ' the list at least 300 pixels wide even when it has no items.
            CType(listBoxCtrl, IAttributeAccessor).SetAttribute("style", "min-width:300px")
            listBoxCtrl.ID = "ListBoxServices"
            ' Multiple selection lets several services be chosen at once, and eight rows are
            ' visible before the list scrolls.
            listBoxCtrl.SelectionMode = System.Web.UI.WebControls.ListSelectionMode.Multiple
            listBoxCtrl.Rows = 8
            Return listBoxCtrl
        End Function

        <DebuggerNonUserCode>
        Private Sub __BuildControlTree(ByVal __ctrl As interface_gamehosting_usercontrols_processbatchdelete_ascx)
            Dim labelServersCtrl As Global.TCAdmin.SDK.Web.UI.Label
            Dim serversCtrl As interface_base_usercontrols_objectselection_servers_ascx
            Dim labelGameCtrl As Global.TCAdmin.SDK.Web.UI.Label
            Dim dropDownGameCtrl As Global.TCAdmin.SDK.Web.UI.DropDownList
            Dim labelServicesCtrl As Global.TCAdmin.SDK.Web.UI.Label
            Dim listBoxServicesCtrl As Global.TCAdmin.SDK.Web.UI.ListBox
            ' Through IParserAccessor, each AddParsedSubObject call appends to the control
            ' collection, so the call order below is exactly the render order.
            Dim parser As IParserAccessor = __ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "<tr>" & vbCrLf & "    <td class=""FieldName"">"))
            labelServersCtrl = __BuildControlLabelServers()
            parser.AddParsedSubObject(labelServersCtrl)
            parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "    <td class=""FieldValue"">" & vbCrLf & "        "))
            serversCtrl = __BuildControlServers1()
            parser.AddParsedSubObject(serversCtrl)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    </td>" & vbCrLf & "</tr>" & vbCrLf & "<tr>" & vbCrLf & "    <td class=""FieldName"">"))
            labelGameCtrl = __BuildControlLabelGame()
            parser.AddParsedSubObject(labelGameCtrl)
            parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "    <td class=""FieldValue"">" & vbCrLf & "        "))
            dropDownGameCtrl = __BuildControlDropDownListGame()
            parser.AddParsedSubObject(dropDownGameCtrl)
            ' The extra Top class on this label cell marks the services row, whose value cell
            ' holds the tall eight-row list.
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    </td>" & vbCrLf & "</tr>" & vbCrLf & "<tr>" & vbCrLf & "    <td class=""FieldName Top"">"))
            labelServicesCtrl = __BuildControlLabelServices()
            parser.AddParsedSubObject(labelServicesCtrl)
            parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "    <td class=""FieldValue"">" & vbCrLf & "        "))
            listBoxServicesCtrl = __BuildControlListBoxServices()
            parser.AddParsedSubObject(listBoxServicesCtrl)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    </td>" & vbCrLf & "</tr>"))
        End Sub

        <DebuggerNonUserCode>
        Protected Overrides Sub FrameworkInitialize()
            ' The base initialization runs first, and then the tree is built, so every child
            ' control exists before the Init phase reaches them.
            MyBase.FrameworkInitialize()
            __BuildControlTree(Me)
        End Sub
    End Class
End Namespace
