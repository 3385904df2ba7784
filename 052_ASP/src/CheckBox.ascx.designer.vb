Option Strict On
Option Explicit On

Imports System.Web.UI
Imports System.Web.UI.HtmlControls

Namespace ASP
    <System.Runtime.CompilerServices.CompilerGlobalScope()>
    Public Class interface_base_usercontrols_dynamicforms_formviewer_checkbox_ascx
        Inherits Global.Web.Base.CheckBox1

        Private Shared __initialized As Boolean

        <System.Diagnostics.DebuggerNonUserCode()>
        Public Sub New()
            MyBase.New()
            Me.AppRelativeVirtualPath = "~/Interface/Base/UserControls/DynamicForms/FormViewer/CheckBox.ascx"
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
        Private Function __BuildControlCheckBoxSelected() As Global.TCAdmin.SDK.Web.UI.CheckBox
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.CheckBox()
            Me.CheckBoxSelected = ctrl
            ctrl.SkinID = "CheckBox"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "CheckBoxSelected"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlTDSelected() As HtmlTableCell
            Dim cell As New HtmlTableCell("td")
            Me.TDSelected = cell
            CType(cell, IAttributeAccessor).SetAttribute("class", "Centered")
            cell.ID = "TDSelected"
            Dim checkBox As Global.TCAdmin.SDK.Web.UI.CheckBox
            Dim parser As IParserAccessor = cell
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
            checkBox = __BuildControlCheckBoxSelected()
            parser.AddParsedSubObject(checkBox)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            Return cell
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLabelCheckBox() As Global.TCAdmin.SDK.Web.UI.Label
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
            Me.LabelCheckBox = ctrl
            ctrl.SkinID = "Label"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "LabelCheckBox"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlTDLabel() As HtmlTableCell
            Dim cell As New HtmlTableCell("td")
            Me.TDLabel = cell
            CType(cell, IAttributeAccessor).SetAttribute("class", "FieldName")
            cell.ID = "TDLabel"
            Dim label As Global.TCAdmin.SDK.Web.UI.Label = __BuildControlLabelCheckBox()
            Dim parser As IParserAccessor = cell
            parser.AddParsedSubObject(label)
            cell.SetRenderMethodDelegate(New RenderMethod(AddressOf __RenderTDLabel))
            Return cell
        End Function

        Private Sub __RenderTDLabel(ByVal __w As HtmlTextWriter, ByVal parameterContainer As Control)
            __w.Write(vbCrLf & "            <label for=""")
            __w.Write(Me.CheckBox1.ClientID)
            __w.Write(""">")
            parameterContainer.Controls(0).RenderControl(__w)
            __w.Write("</label>" & vbCrLf & "        ")
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlCheckBox1() As Global.TCAdmin.SDK.Web.UI.CheckBox
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.CheckBox()
            Me.CheckBox1 = ctrl
            ctrl.SkinID = "CheckBox"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "CheckBox1"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControlTree(ByVal __ctrl As interface_base_usercontrols_dynamicforms_formviewer_checkbox_ascx)
            Dim selectedCell As HtmlTableCell = __BuildControlTDSelected()
            Dim labelCell As HtmlTableCell
            Dim item As Global.TCAdmin.SDK.Web.UI.CheckBox
            Dim parser As IParserAccessor = __ctrl
            parser.AddParsedSubObject(selectedCell)
            labelCell = __BuildControlTDLabel()
            parser.AddParsedSubObject(labelCell)
            item = __BuildControlCheckBox1()
            parser.AddParsedSubObject(item)
            __ctrl.SetRenderMethodDelegate(New RenderMethod(AddressOf __Render__control1))
        End Sub

        Private Sub __Render__control1(ByVal __w As HtmlTextWriter, ByVal parameterContainer As Control)
            If Me.CanDisplay Then
                __w.Write(vbCrLf & "    <tr>" & vbCrLf & "        ")
                If Me.EnableSelection Then
                    parameterContainer.Controls(0).RenderControl(__w)
                    __w.Write(vbCrLf & "        ")
                End If
                parameterContainer.Controls(1).RenderControl(__w)
                __w.Write(vbCrLf & "        <td class=""FieldValue"">" & vbCrLf & "            ")
                parameterContainer.Controls(2).RenderControl(__w)
                __w.Write(vbCrLf & "        </td>" & vbCrLf & "    </tr>" & vbCrLf)
            End If
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Protected Overrides Sub FrameworkInitialize()
            MyBase.FrameworkInitialize()
            __BuildControlTree(Me)
        End Sub
    End Class
End Namespace
