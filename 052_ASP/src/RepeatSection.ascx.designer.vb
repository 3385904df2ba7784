Namespace ASP
    <System.Runtime.CompilerServices.CompilerGlobalScope()>
    Public Class interface_base_usercontrols_dynamicforms_formviewer_repeatsection_ascx
        Inherits Global.Web.Base.RepeatSection

        Private Shared __initialized As Boolean

        <System.Diagnostics.DebuggerNonUserCode()>
        Public Sub New()
            Me.AppRelativeVirtualPath = "~/Interface/Base/UserControls/DynamicForms/FormViewer/RepeatSection.ascx"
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
        Private Function __BuildControlTDAddNewEnableSelection() As System.Web.UI.HtmlControls.HtmlTableCell
            Dim cell As New System.Web.UI.HtmlControls.HtmlTableCell("td")
            TDAddNewEnableSelection = cell
            cell.ID = "TDAddNewEnableSelection"
            Return cell
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLinkButtonAddNew() As TCAdmin.SDK.Web.UI.LinkButton
            Dim button As New TCAdmin.SDK.Web.UI.LinkButton()
            LinkButtonAddNew = button
            button.SkinID = "LinkButton"
            button.ApplyStyleSheetSkin(Me.Page)
            button.ID = "LinkButtonAddNew"
            button.Text = "[ {0} ]"
            RemoveHandler button.Load, AddressOf Me.LinkButtonLoad
            AddHandler button.Load, AddressOf Me.LinkButtonLoad
            Return button
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control3() As System.Web.UI.HtmlControls.HtmlTableCell
            Dim cell As New System.Web.UI.HtmlControls.HtmlTableCell("td")
            DirectCast(cell, System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldValue")
            cell.ColSpan = 2
            Dim button As TCAdmin.SDK.Web.UI.LinkButton
            Dim parser As System.Web.UI.IParserAccessor = cell
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "            "))
            button = __BuildControlLinkButtonAddNew()
            parser.AddParsedSubObject(button)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        "))
            Return cell
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control2(cells As System.Web.UI.HtmlControls.HtmlTableCellCollection)
            Dim selectionCell As System.Web.UI.HtmlControls.HtmlTableCell = __BuildControlTDAddNewEnableSelection()
            cells.Add(selectionCell)
            Dim valueCell As System.Web.UI.HtmlControls.HtmlTableCell = __BuildControl__control3()
            cells.Add(valueCell)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlTRAddNew() As System.Web.UI.HtmlControls.HtmlTableRow
            Dim row As New System.Web.UI.HtmlControls.HtmlTableRow()
            TRAddNew = row
            row.ID = "TRAddNew"
            __BuildControl__control2(row.Cells)
            Return row
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control6() As TCAdmin.SDK.Web.UI.CheckBox
            Dim checkBox As New TCAdmin.SDK.Web.UI.CheckBox()
            checkBox.SkinID = "CheckBox"
            checkBox.ApplyStyleSheetSkin(Me.Page)
            checkBox.ID = "CheckBoxSelected"
            Return checkBox
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control5() As System.Web.UI.HtmlControls.HtmlTableCell
            Dim cell As New System.Web.UI.HtmlControls.HtmlTableCell("td")
            cell.TemplateControl = Me
            DirectCast(cell, System.Web.UI.IAttributeAccessor).SetAttribute("class", "Centered")
            cell.ID = "TDSelected"
            Dim checkBox As TCAdmin.SDK.Web.UI.CheckBox
            Dim parser As System.Web.UI.IParserAccessor = cell
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                    "))
            checkBox = __BuildControl__control6()
            parser.AddParsedSubObject(checkBox)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                "))
            Return cell
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control8() As interface_base_usercontrols_dynamicforms_formviewer_ascx
            Dim viewer As New interface_base_usercontrols_dynamicforms_formviewer_ascx()
            viewer.InitializeAsUserControl(Me.Page)
            viewer.ID = "FormViewer1"
            Return viewer
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control9() As TCAdmin.SDK.Web.UI.HiddenField
            Dim hidden As New TCAdmin.SDK.Web.UI.HiddenField()
            hidden.Visible = False
            hidden.ID = "HiddenFieldSource"
            Return hidden
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control7() As System.Web.UI.HtmlControls.HtmlTableCell
            Dim cell As New System.Web.UI.HtmlControls.HtmlTableCell("td")
            cell.TemplateControl = Me
            DirectCast(cell, System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldName")
            cell.ColSpan = 2
            cell.ID = "TDLabel"
            Dim viewer As interface_base_usercontrols_dynamicforms_formviewer_ascx
            Dim hidden As TCAdmin.SDK.Web.UI.HiddenField
            Dim parser As System.Web.UI.IParserAccessor = cell
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                    "))
            viewer = __BuildControl__control8()
            parser.AddParsedSubObject(viewer)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                    "))
            hidden = __BuildControl__control9()
            parser.AddParsedSubObject(hidden)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                "))
            Return cell
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control10() As TCAdmin.SDK.Web.UI.LinkButton
            Dim button As New TCAdmin.SDK.Web.UI.LinkButton()
            button.TemplateControl = Me
            button.SkinID = "LinkButton"
            button.ApplyStyleSheetSkin(Me.Page)
            button.ID = "LinkButtonMoveUp"
            button.Text = "[ Move Up ]"
            button.CommandName = "Up"
            RemoveHandler button.Click, AddressOf Me.MoveItem
            AddHandler button.Click, AddressOf Me.MoveItem
            RemoveHandler button.Load, AddressOf Me.LinkButtonLoad
            AddHandler button.Load, AddressOf Me.LinkButtonLoad
            Return button
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control11() As TCAdmin.SDK.Web.UI.LinkButton
            Dim button As New TCAdmin.SDK.Web.UI.LinkButton()
            button.TemplateControl = Me
            button.SkinID = "LinkButton"
            button.ApplyStyleSheetSkin(Me.Page)
            button.ID = "LinkButtonMoveDown"
            button.Text = "[ Move Down ]"
            button.CommandName = "Down"
            RemoveHandler button.Click, AddressOf Me.MoveItem
            AddHandler button.Click, AddressOf Me.MoveItem
            RemoveHandler button.Load, AddressOf Me.LinkButtonLoad
            AddHandler button.Load, AddressOf Me.LinkButtonLoad
            Return button
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control12() As TCAdmin.SDK.Web.UI.LinkButton
            Dim button As New TCAdmin.SDK.Web.UI.LinkButton()
            button.TemplateControl = Me
            button.SkinID = "LinkButton"
            button.ApplyStyleSheetSkin(Me.Page)
            button.ID = "LinkButtonDelete"
            button.Text = "[ {0} ]"
            RemoveHandler button.Click, AddressOf Me.DeleteItem
            AddHandler button.Click, AddressOf Me.DeleteItem
            RemoveHandler button.Load, AddressOf Me.LinkButtonLoad
            AddHandler button.Load, AddressOf Me.LinkButtonLoad
            Return button
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control4(container As System.Web.UI.Control)
            Dim selectedCell As System.Web.UI.HtmlControls.HtmlTableCell = __BuildControl__control5()
            Dim labelCell As System.Web.UI.HtmlControls.HtmlTableCell
            Dim moveUpButton, moveDownButton, deleteButton As TCAdmin.SDK.Web.UI.LinkButton
            Dim parser As System.Web.UI.IParserAccessor = container
            parser.AddParsedSubObject(selectedCell)
            labelCell = __BuildControl__control7()
            parser.AddParsedSubObject(labelCell)
            moveUpButton = __BuildControl__control10()
            parser.AddParsedSubObject(moveUpButton)
            moveDownButton = __BuildControl__control11()
            parser.AddParsedSubObject(moveDownButton)
            deleteButton = __BuildControl__control12()
            parser.AddParsedSubObject(deleteButton)
            container.SetRenderMethodDelegate(New System.Web.UI.RenderMethod(AddressOf __Render__control4))
        End Sub

        Private Sub __Render__control4(writer As System.Web.UI.HtmlTextWriter, parameterContainer As System.Web.UI.Control)
            writer.Write(vbCrLf & "            <tr class=""DynamicFormRepeatSection"">" & vbCrLf & "                ")
            If EnableSelection Then
                parameterContainer.Controls(0).RenderControl(writer)
                writer.Write(vbCrLf & "                ")
            End If
            parameterContainer.Controls(1).RenderControl(writer)
            writer.Write(vbCrLf & "                <td class=""Top"">" & vbCrLf & "                    ")
            parameterContainer.Controls(2).RenderControl(writer)
            writer.Write("<br/>" & vbCrLf & "                    ")
            parameterContainer.Controls(3).RenderControl(writer)
            writer.Write("<br/>" & vbCrLf & "                    ")
            parameterContainer.Controls(4).RenderControl(writer)
            writer.Write(vbCrLf & "                </td>" & vbCrLf & "            </tr>" & vbCrLf & "        ")
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control15() As TCAdmin.SDK.Web.UI.CheckBox
            Dim checkBox As New TCAdmin.SDK.Web.UI.CheckBox()
            checkBox.SkinID = "CheckBox"
            checkBox.ApplyStyleSheetSkin(Me.Page)
            checkBox.ID = "CheckBoxSelected"
            Return checkBox
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control14() As System.Web.UI.HtmlControls.HtmlTableCell
            Dim cell As New System.Web.UI.HtmlControls.HtmlTableCell("td")
            cell.TemplateControl = Me
            DirectCast(cell, System.Web.UI.IAttributeAccessor).SetAttribute("class", "Centered")
            cell.ID = "TDSelected"
            Dim checkBox As TCAdmin.SDK.Web.UI.CheckBox
            Dim parser As System.Web.UI.IParserAccessor = cell
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                    "))
            checkBox = __BuildControl__control15()
            parser.AddParsedSubObject(checkBox)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                "))
            Return cell
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control17() As interface_base_usercontrols_dynamicforms_formviewer_ascx
            Dim viewer As New interface_base_usercontrols_dynamicforms_formviewer_ascx()
            viewer.InitializeAsUserControl(Me.Page)
            viewer.ID = "FormViewer1"
            Return viewer
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control18() As TCAdmin.SDK.Web.UI.HiddenField
            Dim hidden As New TCAdmin.SDK.Web.UI.HiddenField()
            hidden.Visible = False
            hidden.ID = "HiddenFieldSource"
            Return hidden
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control16() As System.Web.UI.HtmlControls.HtmlTableCell
            Dim cell As New System.Web.UI.HtmlControls.HtmlTableCell("td")
            cell.TemplateControl = Me
            DirectCast(cell, System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldName")
            cell.ColSpan = 2
            cell.ID = "TDLabel"
            Dim viewer As interface_base_usercontrols_dynamicforms_formviewer_ascx
            Dim hidden As TCAdmin.SDK.Web.UI.HiddenField
            Dim parser As System.Web.UI.IParserAccessor = cell
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                    "))
            viewer = __BuildControl__control17()
            parser.AddParsedSubObject(viewer)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                    "))
            hidden = __BuildControl__control18()
            parser.AddParsedSubObject(hidden)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                "))
            Return cell
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control19() As TCAdmin.SDK.Web.UI.LinkButton
            Dim button As New TCAdmin.SDK.Web.UI.LinkButton()
            button.TemplateControl = Me
            button.SkinID = "LinkButton"
            button.ApplyStyleSheetSkin(Me.Page)
            button.ID = "LinkButtonMoveUp"
            button.Text = "[ Move Up ]"
            button.CommandName = "Up"
            RemoveHandler button.Click, AddressOf Me.MoveItem
            AddHandler button.Click, AddressOf Me.MoveItem
            RemoveHandler button.Load, AddressOf Me.LinkButtonLoad
            AddHandler button.Load, AddressOf Me.LinkButtonLoad
            Return button
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control20() As TCAdmin.SDK.Web.UI.LinkButton
            Dim button As New TCAdmin.SDK.Web.UI.LinkButton()
            button.TemplateControl = Me
            button.SkinID = "LinkButton"
            button.ApplyStyleSheetSkin(Me.Page)
            button.ID = "LinkButtonMoveDown"
            button.Text = "[ Move Down ]"
            button.CommandName = "Down"
            RemoveHandler button.Click, AddressOf Me.MoveItem
            AddHandler button.Click, AddressOf Me.MoveItem
            RemoveHandler button.Load, AddressOf Me.LinkButtonLoad
            AddHandler button.Load, AddressOf Me.LinkButtonLoad
            Return button
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control21() As TCAdmin.SDK.Web.UI.LinkButton
            Dim button As New TCAdmin.SDK.Web.UI.LinkButton()
            button.TemplateControl = Me
            button.SkinID = "LinkButton"
            button.ApplyStyleSheetSkin(Me.Page)
            button.ID = "LinkButtonDelete"
            button.Text = "[ {0} ]"
            RemoveHandler button.Click, AddressOf Me.DeleteItem
            AddHandler button.Click, AddressOf Me.DeleteItem
            RemoveHandler button.Load, AddressOf Me.LinkButtonLoad
            AddHandler button.Load, AddressOf Me.LinkButtonLoad
            Return button
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control13(container As System.Web.UI.Control)
            Dim selectedCell As System.Web.UI.HtmlControls.HtmlTableCell = __BuildControl__control14()
            Dim labelCell As System.Web.UI.HtmlControls.HtmlTableCell
            Dim moveUpButton, moveDownButton, deleteButton As TCAdmin.SDK.Web.UI.LinkButton
            Dim parser As System.Web.UI.IParserAccessor = container
            parser.AddParsedSubObject(selectedCell)
            labelCell = __BuildControl__control16()
            parser.AddParsedSubObject(labelCell)
            moveUpButton = __BuildControl__control19()
            parser.AddParsedSubObject(moveUpButton)
            moveDownButton = __BuildControl__control20()
            parser.AddParsedSubObject(moveDownButton)
            deleteButton = __BuildControl__control21()
            parser.AddParsedSubObject(deleteButton)
            container.SetRenderMethodDelegate(New System.Web.UI.RenderMethod(AddressOf __Render__control13))
        End Sub

        Private Sub __Render__control13(writer As System.Web.UI.HtmlTextWriter, parameterContainer As System.Web.UI.Control)
            writer.Write(vbCrLf & "            <tr class=""DynamicFormRepeatSectionAlt"">" & vbCrLf & "                ")
            If EnableSelection Then
                parameterContainer.Controls(0).RenderControl(writer)
                writer.Write(vbCrLf & "                ")
            End If
            parameterContainer.Controls(1).RenderControl(writer)
            writer.Write(vbCrLf & "                <td class=""Top"">" & vbCrLf & "                    ")
            parameterContainer.Controls(2).RenderControl(writer)
            writer.Write("<br/>" & vbCrLf & "                    ")
            parameterContainer.Controls(3).RenderControl(writer)
            writer.Write("<br/>" & vbCrLf & "                    ")
            parameterContainer.Controls(4).RenderControl(writer)
            writer.Write(vbCrLf & "                </td>" & vbCrLf & "            </tr>" & vbCrLf & "        ")
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRepeaterControl() As System.Web.UI.WebControls.Repeater
            Dim repeater As New System.Web.UI.WebControls.Repeater()
            RepeaterControl = repeater
            repeater.ItemTemplate = New System.Web.UI.CompiledTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf __BuildControl__control4))
            repeater.AlternatingItemTemplate = New System.Web.UI.CompiledTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf __BuildControl__control13))
            repeater.ID = "RepeaterControl"
            Return repeater
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControlTree(container As interface_base_usercontrols_dynamicforms_formviewer_repeatsection_ascx)
            Dim row As System.Web.UI.HtmlControls.HtmlTableRow = __BuildControlTRAddNew()
            Dim repeater As System.Web.UI.WebControls.Repeater
            Dim parser As System.Web.UI.IParserAccessor = container
            parser.AddParsedSubObject(row)
            repeater = __BuildControlRepeaterControl()
            parser.AddParsedSubObject(repeater)
            container.SetRenderMethodDelegate(New System.Web.UI.RenderMethod(AddressOf __Render__control1))
        End Sub

        Private Sub __Render__control1(writer As System.Web.UI.HtmlTextWriter, parameterContainer As System.Web.UI.Control)
            If CanDisplay Then
                parameterContainer.Controls(0).RenderControl(writer)
                writer.Write(vbCrLf & "    ")
                parameterContainer.Controls(1).RenderControl(writer)
                writer.Write(vbCrLf)
            End If
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Protected Overrides Sub FrameworkInitialize()
            MyBase.FrameworkInitialize()
            __BuildControlTree(Me)
        End Sub
    End Class
End Namespace
