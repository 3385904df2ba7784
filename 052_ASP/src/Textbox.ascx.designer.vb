Option Strict On
Option Explicit On


Namespace ASP

    <Global.System.Runtime.CompilerServices.CompilerGlobalScope()>
    Public Class interface_base_usercontrols_dynamicforms_formviewer_textbox_ascx
        Inherits Global.Web.Base.TextBox1

        Private Shared __initialized As Boolean

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Public Sub New()
            MyBase.New()
            Me.AppRelativeVirtualPath = "~/Interface/Base/UserControls/DynamicForms/FormViewer/TextBox.ascx"
            If Not __initialized Then
                __initialized = True
            End If
        End Sub

        '''<summary>
        '''Profile property.
        '''</summary>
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
        Protected Shadows ReadOnly Property ApplicationInstance() As Global.ASP.global_asax
            Get
                Return CType(Me.Context.ApplicationInstance, Global.ASP.global_asax)
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlCheckBoxSelected() As Global.TCAdmin.SDK.Web.UI.CheckBox
            Dim checkBox As Global.TCAdmin.SDK.Web.UI.CheckBox = New Global.TCAdmin.SDK.Web.UI.CheckBox()
            CheckBoxSelected = checkBox
            checkBox.SkinID = "CheckBox"
            checkBox.ApplyStyleSheetSkin(Me.Page)
            checkBox.ID = "CheckBoxSelected"
            Return checkBox
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlTDSelected() As Global.System.Web.UI.HtmlControls.HtmlTableCell
            Dim cell As Global.System.Web.UI.HtmlControls.HtmlTableCell = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
            TDSelected = cell
            CType(cell, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "Centered")
            cell.ID = "TDSelected"
            Dim checkBox As Global.TCAdmin.SDK.Web.UI.CheckBox
            Dim parser As Global.System.Web.UI.IParserAccessor = cell
            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "            "))
            checkBox = __BuildControlCheckBoxSelected()
            parser.AddParsedSubObject(checkBox)
            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        "))
            Return cell
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLabelTextBox() As Global.TCAdmin.SDK.Web.UI.Label
            Dim label As Global.TCAdmin.SDK.Web.UI.Label = New Global.TCAdmin.SDK.Web.UI.Label()
            LabelTextBox = label
            label.SkinID = "Label"
            label.ApplyStyleSheetSkin(Me.Page)
            label.ID = "LabelTextBox"
            Return label
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlTDLabel() As Global.System.Web.UI.HtmlControls.HtmlTableCell
            Dim cell As Global.System.Web.UI.HtmlControls.HtmlTableCell = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
            TDLabel = cell
            CType(cell, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldName Top")
            cell.ID = "TDLabel"
            Dim label As Global.TCAdmin.SDK.Web.UI.Label = __BuildControlLabelTextBox()
            Dim parser As Global.System.Web.UI.IParserAccessor = cell
            parser.AddParsedSubObject(label)
            cell.SetRenderMethodDelegate(New Global.System.Web.UI.RenderMethod(AddressOf __RenderTDLabel))
            Return cell
        End Function

        Private Sub __RenderTDLabel(ByVal __w As Global.System.Web.UI.HtmlTextWriter, ByVal parameterContainer As Global.System.Web.UI.Control)
            __w.Write(vbCrLf & "            <label for=""")
            __w.Write(TextBox1.ClientID)
            __w.Write(""">")
            parameterContainer.Controls(0).RenderControl(__w)
            __w.Write("</label>" & vbCrLf & "        ")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlTextBox1() As Global.TCAdmin.SDK.Web.UI.TextBox
            Dim textBox As Global.TCAdmin.SDK.Web.UI.TextBox = New Global.TCAdmin.SDK.Web.UI.TextBox()
            TextBox1 = textBox
            textBox.SkinID = "TextBox"
            textBox.ApplyStyleSheetSkin(Me.Page)
            textBox.ID = "TextBox1"
            textBox.MaxLength = 255
            Return textBox
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControlTree(ByVal __ctrl As interface_base_usercontrols_dynamicforms_formviewer_textbox_ascx)
            Dim selectedCell As Global.System.Web.UI.HtmlControls.HtmlTableCell = __BuildControlTDSelected()
            Dim labelCell As Global.System.Web.UI.HtmlControls.HtmlTableCell
            Dim textBox As Global.TCAdmin.SDK.Web.UI.TextBox
            Dim parser As Global.System.Web.UI.IParserAccessor = __ctrl
            parser.AddParsedSubObject(selectedCell)
            labelCell = __BuildControlTDLabel()
            parser.AddParsedSubObject(labelCell)
            textBox = __BuildControlTextBox1()
            parser.AddParsedSubObject(textBox)
            __ctrl.SetRenderMethodDelegate(New Global.System.Web.UI.RenderMethod(AddressOf __Render__control1))
        End Sub

        Private Sub __Render__control1(ByVal __w As Global.System.Web.UI.HtmlTextWriter, ByVal parameterContainer As Global.System.Web.UI.Control)
            If Me.CanDisplay Then
                __w.Write(vbCrLf & "    <tr>" & vbCrLf & "        ")
                If Me.EnableSelection Then
                    parameterContainer.Controls(0).RenderControl(__w)
                    __w.Write(vbCrLf & "        ")
                End If
                parameterContainer.Controls(1).RenderControl(__w)
                __w.Write(vbCrLf & "        <td class=""FieldValue"">" & vbCrLf & "            ")
                parameterContainer.Controls(2).RenderControl(__w)
                __w.Write("</td>" & vbCrLf & "    </tr>" & vbCrLf)
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Protected Overrides Sub FrameworkInitialize()
            MyBase.FrameworkInitialize()
            __BuildControlTree(Me)
        End Sub
    End Class
End Namespace
