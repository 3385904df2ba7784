' Builds the child controls for a drop-down selector user control that derives from
' Web.Base.AdvancedDropDownList. FrameworkInitialize first points the instance at a string
' resource shared by all instances. BuildControlTree then creates a configured
' AdvancedDropDownList and a hidden div that holds a disabled required-field validator aimed at
' it, with line-break literals after each. Every build method stores its control in the matching
' inherited field before configuring it, so base-class code reaches the same instances that end up
' in the tree.
Namespace ASP
Public Class interface_base_usercontrols_objectselection_advanceddropdownlist_ascx
    Inherits Web.Base.AdvancedDropDownList
    Private Shared __initialized As Boolean
    
    Private Shared __stringResource As Object
    
    Protected ReadOnly Property Profile() As System.Web.Profile.DefaultProfile
        Get
            ' CType throws InvalidCastException if the context's profile is of another type.
            Return CType(Me.Context.Profile, System.Web.Profile.DefaultProfile)
        End Get
    End Property
    
    ''' <summary>
    ''' Returning False turns off wiring of Page_Load-style handlers by method name, so event
    ''' handlers must be attached explicitly.
    ''' </summary>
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
    
    ''' <summary>
    ''' Sets the collapse animation to OutQuint easing with a Duration of 200; the expand animation
    ''' below keeps its default duration.
    ''' </summary>
    Private Sub BuildControl__control2(ByVal __ctrl As Telerik.Web.UI.AnimationSettings)
        __ctrl.Type = Telerik.Web.UI.AnimationType.OutQuint
        __ctrl.Duration = 200
    End Sub
    
    Private Sub BuildControl__control3(ByVal __ctrl As Telerik.Web.UI.AnimationSettings)
        __ctrl.Type = Telerik.Web.UI.AnimationType.OutQuart
    End Sub
    
    Private Function BuildControlAdvancedDropDownList1() As TCAdmin.SDK.Web.UI.AdvancedDropDownList
        Dim __ctrl As TCAdmin.SDK.Web.UI.AdvancedDropDownList
        __ctrl = New TCAdmin.SDK.Web.UI.AdvancedDropDownList()
        Me.AdvancedDropDownList1 = __ctrl
        __ctrl.SkinID = "AdvancedDropDownList"
        ' The skin is applied before the ID and the explicit settings, so the values assigned
        ' below override anything the AdvancedDropDownList skin supplies.
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "AdvancedDropDownList1"
        __ctrl.Height = New System.Web.UI.WebControls.Unit(250.0R, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.MarkFirstMatch = True
        __ctrl.ItemRequestTimeout = 1000
        Me.BuildControl__control2(__ctrl.CollapseAnimation)
        Me.BuildControl__control3(__ctrl.ExpandAnimation)
        Return __ctrl
    End Function
    
    Private Function BuildControlRequiredFieldValidator1() As TCAdmin.SDK.Web.UI.RequiredFieldValidator
        Dim __ctrl As TCAdmin.SDK.Web.UI.RequiredFieldValidator
        __ctrl = New TCAdmin.SDK.Web.UI.RequiredFieldValidator()
        Me.RequiredFieldValidator1 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "RequiredFieldValidator1"
        __ctrl.Display = System.Web.UI.WebControls.ValidatorDisplay.Dynamic
        ' The validator starts disabled, invisible and without client script, and its container
        ' div is also hidden, so it has no effect until other code switches these on.
        __ctrl.Enabled = False
        __ctrl.EnableClientScript = False
        __ctrl.Visible = False
        __ctrl.ValidationGroup = "123456"
        __ctrl.ErrorMessage = ""
        __ctrl.SetFocusOnError = True
        ' ControlToValidate is resolved by ID within the naming container. The wrapping div is not
        ' a naming container, so this ID finds the drop-down added directly to the user control.
        __ctrl.ControlToValidate = "AdvancedDropDownList1"
        Return __ctrl
    End Function
    
    Private Function BuildControlValidationContainer() As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl = New System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.ValidationContainer = __ctrl
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "Validator")
        __ctrl.ID = "ValidationContainer"
        __ctrl.Visible = False
        Dim __ctrl1 As TCAdmin.SDK.Web.UI.RequiredFieldValidator
        __ctrl1 = Me.BuildControlRequiredFieldValidator1
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(__ctrl1)
        Return __ctrl
    End Function
    
    ''' <summary>
    ''' Child order is drop-down, line break, validation div, line break, and this order is the
    ''' order of the rendered markup.
    ''' </summary>
    Private Sub BuildControlTree(ByVal __ctrl As interface_base_usercontrols_objectselection_advanceddropdownlist_ascx)
        Dim __ctrl1 As TCAdmin.SDK.Web.UI.AdvancedDropDownList
        __ctrl1 = Me.BuildControlAdvancedDropDownList1
        Dim __ctrl2 As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf))
        __ctrl2 = Me.BuildControlValidationContainer
        __parser.AddParsedSubObject(__ctrl2)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf))
    End Sub
    
    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize()
        ' The pointer is set before the tree is built, so any later resource writes read from the
        ' block loaded in the constructor.
        Me.SetStringResourcePointer(__stringResource, 0)
        Me.BuildControlTree(Me)
    End Sub
    
    Public Sub New()
        MyBase.New()
        Me.AppRelativeVirtualPath = "~/Interface/Base/UserControls/ObjectSelection/AdvancedDropDownList.ascx"
        ' The resource is read only on the first construction and is kept in the Shared field for
        ' every later instance.
        If Not __initialized Then
            __stringResource = Me.ReadStringResource()
            __initialized = True
        End If
    End Sub
End Class
End Namespace
