' Builds the Variables user control, with one skinned DropDownList stored in the inherited
' DropDownList1 field and added as the only child. Unlike its sibling controls, it keeps no string
' resource, so FrameworkInitialize goes straight to building the tree.
Namespace ASP
Public Class interface_base_usercontrols_objectselection_variables_ascx
    Inherits Web.Base.Variables
    Private Shared __initialized As Boolean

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
    
    Private Function BuildControlDropDownList1() As TCAdmin.SDK.Web.UI.DropDownList
        Dim __ctrl As TCAdmin.SDK.Web.UI.DropDownList
        __ctrl = New TCAdmin.SDK.Web.UI.DropDownList()
        ' The control is stored before it is configured, so base-class code sees the same instance
        ' that is added to the tree.
        Me.DropDownList1 = __ctrl
        __ctrl.SkinID = "DropDownList"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "DropDownList1"
        Return __ctrl
    End Function
    
    ''' <summary>
    ''' Adds only the drop-down, with no line-break literals around it.
    ''' </summary>
    Private Sub BuildControlTree(ByVal __ctrl As interface_base_usercontrols_objectselection_variables_ascx)
        Dim __ctrl1 As TCAdmin.SDK.Web.UI.DropDownList
        __ctrl1 = Me.BuildControlDropDownList1
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(__ctrl1)
    End Sub
    
    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize()
        Me.BuildControlTree(Me)
    End Sub
    
    Public Sub New()
        MyBase.New()
        Me.AppRelativeVirtualPath = "~/Interface/Base/UserControls/ObjectSelection/Variables.ascx"
        ' Only the flag is set here; with no resource to load, the first-construction branch does
        ' nothing else.
        If Not __initialized Then
            __initialized = True
        End If
    End Sub
End Class
End Namespace
