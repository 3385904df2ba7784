Option Strict On
Option Explicit On


Namespace ASP
<Global.System.Runtime.CompilerServices.CompilerGlobalScope()>
Public Class interface_base_usercontrols_dynamicforms_formbuilder_multiselectlist_ascx
    Inherits Global.Web.Base.MultiSelectListFormItem

    Private Shared __initialized As Boolean

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Public Sub New()
        MyBase.New()
        Me.AppRelativeVirtualPath = "~/Interface/Base/UserControls/DynamicForms/FormBuilder/MultiSelectList.ascx"
        If Not __initialized Then
            __initialized = True
        End If
    End Sub

    '''<summary>
    '''Profile property.
    '''</summary>
    '''<remarks>
    '''Auto-generated property.
    '''</remarks>
    Protected ReadOnly Property Profile() As Global.System.Web.Profile.DefaultProfile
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
    Protected ReadOnly Property ApplicationInstance() As Global.ASP.global_asax
        Get
            Return CType(Me.Context.ApplicationInstance, Global.ASP.global_asax)
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelValueType() As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Label
        __ctrl = New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelValueType = __ctrl
        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelValueType"
        __ctrl.EnableViewState = False
        __ctrl.Text = "Value Type:"
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadioButtonValueNormal() As Global.TCAdmin.SDK.Web.UI.RadioButton
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.RadioButton
        __ctrl = New Global.TCAdmin.SDK.Web.UI.RadioButton()
        Me.RadioButtonValueNormal = __ctrl
        __ctrl.SkinID = "RadioButton"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "RadioButtonValueNormal"
        __ctrl.Text = "Normal"
        __ctrl.Checked = True
        __ctrl.GroupName = "ValueType"
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadioButtonValueNumericFlags() As Global.TCAdmin.SDK.Web.UI.RadioButton
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.RadioButton
        __ctrl = New Global.TCAdmin.SDK.Web.UI.RadioButton()
        Me.RadioButtonValueNumericFlags = __ctrl
        __ctrl.SkinID = "RadioButton"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "RadioButtonValueNumericFlags"
        __ctrl.Text = "Bit flags"
        __ctrl.GroupName = "ValueType"
        __ctrl.ToolTip = "Specify if the values will be treated as bit flags. The variable value will be the sum of all the selected values. Enabling this option requires all values to be numeric."
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadioButtonValueStringFlags() As Global.TCAdmin.SDK.Web.UI.RadioButton
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.RadioButton
        __ctrl = New Global.TCAdmin.SDK.Web.UI.RadioButton()
        Me.RadioButtonValueStringFlags = __ctrl
        __ctrl.SkinID = "RadioButton"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "RadioButtonValueStringFlags"
        __ctrl.Text = "String flags"
        __ctrl.GroupName = "ValueType"
        __ctrl.ToolTip = "Specify if the values will be treated as string flags. The variable value will be a single line string with of all the selected values."
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlCheckBoxSortable() As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.CheckBox
        __ctrl = New Global.TCAdmin.SDK.Web.UI.CheckBox()
        Me.CheckBoxSortable = __ctrl
        __ctrl.SkinID = "CheckBox"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "CheckBoxSortable"
        __ctrl.Text = "Sortable"
        __ctrl.ToolTip = "Specify if the items can be sorted."
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelJoinCharacters() As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Label
        __ctrl = New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelJoinCharacters = __ctrl
        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelJoinCharacters"
        __ctrl.EnableViewState = False
        __ctrl.Text = "Join Characters:"
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTextBoxJoinCharacters() As Global.TCAdmin.SDK.Web.UI.TextBox
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.TextBox
        __ctrl = New Global.TCAdmin.SDK.Web.UI.TextBox()
        Me.TextBoxJoinCharacters = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "TextBoxJoinCharacters"
        __ctrl.Text = ", "
        __ctrl.ToolTip = "Specify the characters used to join the selected values. This is only applied if 'Bit flag values' is disabled. To specify a new line use $[NewLine]. To specify a tab use $[Tab]. <b>Values on multiple lines can't be read back by the editor.</b>"
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlItemSource1() As Global.ASP.interface_base_usercontrols_dynamicforms_formbuilder_common_itemsource_ascx
        Dim __ctrl As Global.ASP.interface_base_usercontrols_dynamicforms_formbuilder_common_itemsource_ascx
        __ctrl = New Global.ASP.interface_base_usercontrols_dynamicforms_formbuilder_common_itemsource_ascx()
        Me.ItemSource1 = CType(__ctrl, Global.Web.Base.ItemSource)
        __ctrl.InitializeAsUserControl(Me.Page)
        __ctrl.ID = "ItemSource1"
        __ctrl.ShowIndex = True
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControlTree(ByVal __ctrl As interface_base_usercontrols_dynamicforms_formbuilder_multiselectlist_ascx)
        Dim __ctrl1 As Global.TCAdmin.SDK.Web.UI.Label = Me.__BuildControlLabelValueType()
        Dim __ctrl2, __ctrl3, __ctrl4 As Global.TCAdmin.SDK.Web.UI.RadioButton
        Dim __ctrl5 As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim __ctrl6 As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl7 As Global.TCAdmin.SDK.Web.UI.TextBox
        Dim __ctrl8 As Global.ASP.interface_base_usercontrols_dynamicforms_formbuilder_common_itemsource_ascx
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(__ctrl1)
        __ctrl2 = Me.__BuildControlRadioButtonValueNormal()
        __parser.AddParsedSubObject(__ctrl2)
        __ctrl3 = Me.__BuildControlRadioButtonValueNumericFlags()
        __parser.AddParsedSubObject(__ctrl3)
        __ctrl4 = Me.__BuildControlRadioButtonValueStringFlags()
        __parser.AddParsedSubObject(__ctrl4)
        __ctrl5 = Me.__BuildControlCheckBoxSortable()
        __parser.AddParsedSubObject(__ctrl5)
        __ctrl6 = Me.__BuildControlLabelJoinCharacters()
        __parser.AddParsedSubObject(__ctrl6)
        __ctrl7 = Me.__BuildControlTextBoxJoinCharacters()
        __parser.AddParsedSubObject(__ctrl7)
        __ctrl8 = Me.__BuildControlItemSource1()
        __parser.AddParsedSubObject(__ctrl8)
        __ctrl.SetRenderMethodDelegate(New Global.System.Web.UI.RenderMethod(AddressOf Me.__Render__control1))
    End Sub

    Private Sub __Render__control1(ByVal __w As Global.System.Web.UI.HtmlTextWriter, ByVal parameterContainer As Global.System.Web.UI.Control)
        __w.Write(vbCrLf & "    <tr>" & vbCrLf & "        <td class=""FieldName"">" & vbCrLf & "            ")
        parameterContainer.Controls(0).RenderControl(__w)
        __w.Write(vbCrLf & "        </td>" & vbCrLf & "        <td class=""FieldValue"">" & vbCrLf & "            ")
        parameterContainer.Controls(1).RenderControl(__w)
        __w.Write(vbCrLf & "            ")
        parameterContainer.Controls(2).RenderControl(__w)
        __w.Write(vbCrLf & "            ")
        parameterContainer.Controls(3).RenderControl(__w)
        __w.Write(vbCrLf & "        </td>" & vbCrLf & "    </tr>" & vbCrLf & "    <tr>" & vbCrLf & "        <td class=""FieldName"">" & vbCrLf & "        </td>" & vbCrLf & "        <td class=""FieldValue"">" & vbCrLf & "            ")
        parameterContainer.Controls(4).RenderControl(__w)
        __w.Write("</td>" & vbCrLf & "    </tr>" & vbCrLf & "    <tr>" & vbCrLf & "        <td class=""FieldName"">" & vbCrLf & "            ")
        parameterContainer.Controls(5).RenderControl(__w)
        __w.Write("</td>" & vbCrLf & "        <td class=""FieldValue"">" & vbCrLf & "            ")
        parameterContainer.Controls(6).RenderControl(__w)
        __w.Write("</td>" & vbCrLf & "    </tr>" & vbCrLf)
        parameterContainer.Controls(7).RenderControl(__w)
        __w.Write(vbCrLf)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize()
        Me.__BuildControlTree(Me)
    End Sub
End Class
End Namespace
