' Builds a date-time picker user control with one DateTimePicker child whose time view header text
' is blanked. A custom render method writes client script before the picker. The script defines
' two functions named from this control's ClientID, and one of them disables the picker's date
' input and clears the onclick of both popup buttons. Part of the script text comes from the
' shared string resource, so FrameworkInitialize must set the resource pointer before the tree is
' built.
Namespace ASP
Public Class interface_base_usercontrols_objectselection_datetime_ascx
    Inherits Web.Base.DateTimePicker
    Private Shared __initialized As Boolean
    
    Private Shared __stringResource As Object
    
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
    
    Private Sub BuildControl__control2(ByVal __ctrl As Telerik.Web.UI.RadTimeView)
        __ctrl.HeaderText = ""
    End Sub
    
    Private Function BuildControlDateTimePicker1() As TCAdmin.SDK.Web.UI.DateTimePicker
        Dim __ctrl As TCAdmin.SDK.Web.UI.DateTimePicker
        __ctrl = New TCAdmin.SDK.Web.UI.DateTimePicker()
        Me.DateTimePicker1 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "DateTimePicker1"
        Me.BuildControl__control2(__ctrl.TimeView)
        Return __ctrl
    End Function
    
    Private Sub BuildControlTree(ByVal __ctrl As interface_base_usercontrols_objectselection_datetime_ascx)
        Dim __ctrl1 As TCAdmin.SDK.Web.UI.DateTimePicker
        __ctrl1 = Me.BuildControlDateTimePicker1
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(__ctrl1)
        ' Setting a render delegate replaces normal child rendering, so the delegate has to render
        ' the picker itself.
        __ctrl.SetRenderMethodDelegate(AddressOf Me.__Render__control1)
    End Sub
    
    ''' <summary>
    ''' For a control whose ClientID is X, the output defines X_Enable and X_Disable, and each finds
    ''' the picker with $find on the ClientID of the base DateTimePicker member.
    ''' </summary>
    Private Sub __Render__control1(ByVal __w As System.Web.UI.HtmlTextWriter, ByVal parameterContainer As System.Web.UI.Control)
        __w.Write(vbCrLf & "<script type=""text/javascript"">" & vbCrLf & vbCrLf & vbCrLf & "function ")
        __w.Write(Me.ClientID)
        __w.Write("_Enable()" & vbCrLf & "{" & vbCrLf & "    var picker = $find(""")
        __w.Write(Me.DateTimePicker.ClientID)
        ' Writes 325 bytes from offset 0 of the shared resource; that span supplies all text
        ' between the first $find argument and the second function's name.
        Me.WriteUTF8ResourceString(__w, 0, 325, True)
        __w.Write(Me.ClientID)
        __w.Write("_Disable()" & vbCrLf & "{" & vbCrLf & "    var picker = $find(""")
        __w.Write(Me.DateTimePicker.ClientID)
        __w.Write(""");" & vbCrLf & _
                "    picker.get_dateInput().disable();" & vbCrLf & _
                "    picker.get_popupButton().onclick = null;" & vbCrLf & _
                "    picker.get_timePopupButton().onclick = null;" & vbCrLf & _
                "}" & vbCrLf & vbCrLf & "</script>" & vbCrLf & vbCrLf)
        ' Index 0 is the picker added in BuildControlTree, so adding a child before it would
        ' change what is rendered here.
        parameterContainer.Controls(0).RenderControl(__w)
    End Sub
    
    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize()
        Me.SetStringResourcePointer(__stringResource, 0)
        Me.BuildControlTree(Me)
    End Sub
    
    Public Sub New()
        MyBase.New()
        Me.AppRelativeVirtualPath = "~/Interface/Base/UserControls/ObjectSelection/DateTime.ascx"
        If Not __initialized Then
            __stringResource = Me.ReadStringResource()
            __initialized = True
        End If
    End Sub
End Class
End Namespace
