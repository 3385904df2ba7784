Option Strict On
Option Explicit On

Namespace ASP
<System.Runtime.CompilerServices.CompilerGlobalScope()>
Public Class interface_base_usercontrols_dynamicforms_formbuilder_sortablelist_ascx
    Inherits Global.Web.Base.SortableListFormItem

    Private Shared __initialized As Boolean

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Sub New()
        Me.AppRelativeVirtualPath = "~/Interface/Base/UserControls/DynamicForms/FormBuilder/SortableList.ascx"
        If Not __initialized Then
            __initialized = True
        End If
    End Sub

    Protected ReadOnly Property Profile As System.Web.Profile.DefaultProfile
        Get
            Return CType(Me.Context.Profile, System.Web.Profile.DefaultProfile)
        End Get
    End Property

    Protected Overrides ReadOnly Property SupportAutoEvents As Boolean
        Get
            Return False
        End Get
    End Property

    Protected ReadOnly Property ApplicationInstance As global_asax
        Get
            Return CType(Me.Context.ApplicationInstance, global_asax)
        End Get
    End Property

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelJoinCharacters() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
        LabelJoinCharacters = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelJoinCharacters"
        ctrl.EnableViewState = False
        ctrl.Text = "Join Characters:"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTextBoxJoinCharacters() As Global.TCAdmin.SDK.Web.UI.TextBox
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.TextBox()
        TextBoxJoinCharacters = ctrl
        ctrl.SkinID = "TextBox"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "TextBoxJoinCharacters"
        ctrl.ToolTip = "Specify the characters used to join the selected values. This is only applied if 'Bit flag values' is disabled. To specify a new line use $[NewLine]. To specify a tab use $[Tab]."
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlCheckBoxEnableCheckBoxes() As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.CheckBox()
        CheckBoxEnableCheckBoxes = ctrl
        ctrl.SkinID = "CheckBox"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "CheckBoxEnableCheckBoxes"
        ctrl.Text = "Enable checkboxes"
        ctrl.ToolTip = "Specify if individual items can be selected. If checkboxes are disabled all items will be included in the variable's value."
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlItemSource1() As interface_base_usercontrols_dynamicforms_formbuilder_common_itemsource_ascx
        Dim ctrl As New interface_base_usercontrols_dynamicforms_formbuilder_common_itemsource_ascx()
        ItemSource1 = ctrl
        ctrl.InitializeAsUserControl(Me.Page)
        ctrl.ID = "ItemSource1"
        ctrl.ShowIndex = True
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControlTree(ByVal __ctrl As interface_base_usercontrols_dynamicforms_formbuilder_sortablelist_ascx)
        Dim parser As System.Web.UI.IParserAccessor = __ctrl
        parser.AddParsedSubObject(__BuildControlLabelJoinCharacters())
        parser.AddParsedSubObject(__BuildControlTextBoxJoinCharacters())
        parser.AddParsedSubObject(__BuildControlCheckBoxEnableCheckBoxes())
        parser.AddParsedSubObject(__BuildControlItemSource1())
        __ctrl.SetRenderMethodDelegate(New System.Web.UI.RenderMethod(AddressOf __Render__control1))
    End Sub

    Private Sub __Render__control1(ByVal __w As System.Web.UI.HtmlTextWriter, ByVal parameterContainer As System.Web.UI.Control)
        __w.Write(vbCrLf & "    <tr>" & vbCrLf & "        <td class=""FieldName"">" & vbCrLf & "            ")
        parameterContainer.Controls(0).RenderControl(__w)
        __w.Write("</td>" & vbCrLf & "        <td class=""FieldValue"">" & vbCrLf & "            ")
        parameterContainer.Controls(1).RenderControl(__w)
        __w.Write("</td>" & vbCrLf & "    </tr>" & vbCrLf & "    <tr>" & vbCrLf & "        <td class=""FieldName""></td>" & vbCrLf & "        <td class=""FieldValue"">" & vbCrLf & "            ")
        parameterContainer.Controls(2).RenderControl(__w)
        __w.Write("</td>" & vbCrLf & "    </tr>" & vbCrLf)
        parameterContainer.Controls(3).RenderControl(__w)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize()
        __BuildControlTree(Me)
    End Sub
End Class
End Namespace
