Option Strict On
Option Explicit On

Imports Telerik.Web.UI
Imports TCAdmin.SDK.Web.UI
Namespace ASP
<System.Runtime.CompilerServices.CompilerGlobalScope()>
Public Class interface_support_usercontrols_subuserdetails_ascx
    Inherits Global.Web.Support.SubUserDetails

    Private Shared __initialized As Boolean

    Private Shared __stringResource As Object

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Sub New()
        MyBase.New()
        Me.AppRelativeVirtualPath = "~/Interface/Support/UserControls/SubUserDetails.ascx"
        If Not __initialized Then
            __stringResource = Me.ReadStringResource()
            __initialized = True
        End If
    End Sub

    '''<summary>
    '''Profile property.
    '''</summary>
    Protected ReadOnly Property Profile() As System.Web.Profile.DefaultProfile
        Get
            Return CType(Me.Context.Profile, System.Web.Profile.DefaultProfile)
        End Get
    End Property

    Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
        Get
            Return false
        End Get
    End Property

    '''<summary>
    '''ApplicationInstance property.
    '''</summary>
    Protected ReadOnly Property ApplicationInstance() As Global_asax
        Get
            Return CType(Me.Context.ApplicationInstance, Global_asax)
        End Get
    End Property

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlCheckBoxViewSupportTickets() As CheckBox
        Dim __ctrl As CheckBox = New CheckBox()
        Me.CheckBoxViewSupportTickets = __ctrl
        __ctrl.SkinID = "CheckBox"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "CheckBoxViewSupportTickets"
        __ctrl.Text = "View support tickets"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlCheckBoxCreateSupportTickets() As CheckBox
        Dim __ctrl As CheckBox = New CheckBox()
        Me.CheckBoxCreateSupportTickets = __ctrl
        __ctrl.SkinID = "CheckBox"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "CheckBoxCreateSupportTickets"
        __ctrl.Text = "Create/update support tickets"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPanelContainer() As Panel
        Dim __ctrl As Panel = New Panel()
        Me.PanelContainer = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "PanelContainer"
        Dim __ctrl1 As CheckBox
        Dim __ctrl2 As CheckBox
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(0, 263, True))
        __ctrl1 = Me.__BuildControlCheckBoxViewSupportTickets()
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        </td>" & vbCrLf & "    </tr>" & vbCrLf & "    <tr>" & vbCrLf & "        <td class=""FieldName"">" & vbCrLf & "        </td>" & vbCrLf & "        <td class=""FieldValue"">" & vbCrLf & "            "))
        __ctrl2 = Me.__BuildControlCheckBoxCreateSupportTickets()
        __parser.AddParsedSubObject(__ctrl2)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        </td>" & vbCrLf & "    </tr>" & vbCrLf & "    <tr>" & vbCrLf & "        <td class=""TCAdmin_VerticalSpacer"" colspan=""2"">" & vbCrLf & "        </td>" & vbCrLf & "    </tr>" & vbCrLf & "</table>" & vbCrLf))
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControlTree(ByVal __ctrl As interface_support_usercontrols_subuserdetails_ascx)
        Dim __ctrl1 As Panel = Me.__BuildControlPanelContainer()
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(__ctrl1)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize()
        Me.SetStringResourcePointer(__stringResource, 0)
        Me.__BuildControlTree(Me)
    End Sub
End Class
End Namespace
