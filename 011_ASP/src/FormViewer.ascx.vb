Namespace ASP
    ''' <summary>
    ''' Builds a fixed control tree in code: a skinned panel holding a table with a top row
    ''' ("Select" label cell plus spacer cell), an empty placeholder for form content, and a bottom
    ''' spacer row. Each builder assigns its control to the matching member inherited from
    ''' Web.Base.FormViewer before returning it, so the base class can reach these controls once
    ''' FrameworkInitialize has run.
    ''' </summary>
    <System.Runtime.CompilerServices.CompilerGlobalScope()>
    Public Class interface_base_usercontrols_dynamicforms_formviewer_ascx
        Inherits Global.Web.Base.FormViewer

        Private Shared __initialized As Boolean

        <System.Diagnostics.DebuggerNonUserCode()>
        Public Sub New()
            MyBase.New()
            ' Sets the control's app-relative location, which ASP.NET uses when resolving relative
            ' paths for this control.
            Me.AppRelativeVirtualPath = "~/Interface/Base/UserControls/DynamicForms/FormViewer.ascx"
            If Not __initialized Then
                __initialized = True
            End If
        End Sub

        Protected ReadOnly Property Profile() As System.Web.Profile.DefaultProfile
            Get
                ' CType on a reference type throws InvalidCastException if the profile object is
                ' not a DefaultProfile, and a Nothing profile comes back as Nothing.
                Return CType(Me.Context.Profile, System.Web.Profile.DefaultProfile)
            End Get
        End Property

        ''' <summary>
        ''' With automatic event wiring off, handlers named like Page_Load are not attached by name
        ''' and must be hooked up explicitly.
        ''' </summary>
        Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
            Get
                Return False
            End Get
        End Property

        Protected ReadOnly Property ApplicationInstance() As global_asax
            Get
                ' Throws InvalidCastException if the running application object is not of type
                ' global_asax.
                Return CType(Me.Context.ApplicationInstance, global_asax)
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLabelSelect() As Global.TCAdmin.SDK.Web.UI.Label
            Dim label As New Global.TCAdmin.SDK.Web.UI.Label()
            ' The member is assigned before configuration, so it points to this same instance when
            ' the tree is finished.
            Me.LabelSelect = label
            ' SkinID must be set before ApplyStyleSheetSkin for the theme's "Label" skin to be
            ' chosen. ID and Text are set after it, so they override any values that skin
            ' supplies.
            label.SkinID = "Label"
            label.ApplyStyleSheetSkin(Me.Page)
            label.ID = "LabelSelect"
            label.Text = "Select"
            Return label
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlTDSelection() As System.Web.UI.HtmlControls.HtmlTableCell
            Dim cell As New System.Web.UI.HtmlControls.HtmlTableCell("td")
            Me.TDSelection = cell
            cell.Align = "center"
            cell.ID = "TDSelection"
            Dim label As Global.TCAdmin.SDK.Web.UI.Label = Me.__BuildControlLabelSelect()
            Dim parser As System.Web.UI.IParserAccessor = CType(cell, System.Web.UI.IParserAccessor)
            ' Going through IParserAccessor adds the label as a child control of the cell, the
            ' same way parsed markup would.
            parser.AddParsedSubObject(label)
            Return cell
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control3() As System.Web.UI.HtmlControls.HtmlTableCell
            Dim cell As New System.Web.UI.HtmlControls.HtmlTableCell("td")
            ' HtmlTableCell has no CssClass property, so the class attribute is written directly.
            CType(cell, System.Web.UI.IAttributeAccessor).SetAttribute("class", "TCAdmin_VerticalSpacer")
            ' Spans two columns of the table.
            cell.ColSpan = 2
            Return cell
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control2(ByVal __ctrl As System.Web.UI.HtmlControls.HtmlTableCellCollection)
            ' Add order sets render order: the selection cell comes first, then the spacer cell.
            Dim selectionCell As System.Web.UI.HtmlControls.HtmlTableCell = Me.__BuildControlTDSelection()
            __ctrl.Add(selectionCell)
            Dim spacerCell As System.Web.UI.HtmlControls.HtmlTableCell = Me.__BuildControl__control3()
            __ctrl.Add(spacerCell)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlTRTopRow() As System.Web.UI.HtmlControls.HtmlTableRow
            Dim row As New System.Web.UI.HtmlControls.HtmlTableRow()
            Me.TRTopRow = row
            row.ID = "TRTopRow"
            ' The helper fills the row's own Cells collection in place, so the row owns both
            ' cells.
            Me.__BuildControl__control2(row.Cells)
            Return row
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlPlaceHolderFormContents() As Global.TCAdmin.SDK.Web.UI.PlaceHolder
            ' No children are added here. Content added to it later renders between the top and
            ' bottom rows.
            Dim holder As New Global.TCAdmin.SDK.Web.UI.PlaceHolder()
            Me.PlaceHolderFormContents = holder
            holder.ID = "PlaceHolderFormContents"
            Return holder
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlTDBottom() As System.Web.UI.HtmlControls.HtmlTableCell
            Dim cell As New System.Web.UI.HtmlControls.HtmlTableCell("td")
            Me.TDBottom = cell
            cell.ID = "TDBottom"
            ' Same spacer class as the top row's spacer, but with no ColSpan, so it spans a single
            ' column.
            CType(cell, System.Web.UI.IAttributeAccessor).SetAttribute("class", "TCAdmin_VerticalSpacer")
            Return cell
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control4(ByVal __ctrl As System.Web.UI.HtmlControls.HtmlTableCellCollection)
            Dim bottomCell As System.Web.UI.HtmlControls.HtmlTableCell = Me.__BuildControlTDBottom()
            __ctrl.Add(bottomCell)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlTRBottomRow() As System.Web.UI.HtmlControls.HtmlTableRow
            Dim row As New System.Web.UI.HtmlControls.HtmlTableRow()
            Me.TRBottomRow = row
            row.ID = "TRBottomRow"
            Me.__BuildControl__control4(row.Cells)
            Return row
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlPanelContainer() As Global.TCAdmin.SDK.Web.UI.Panel
            Dim panel As New Global.TCAdmin.SDK.Web.UI.Panel()
            Me.PanelContainer = panel
            ' No SkinID is set, so the theme's default Panel skin, if there is one, applies.
            panel.ApplyStyleSheetSkin(Me.Page)
            panel.ID = "PanelContainer"
            Dim topRow As System.Web.UI.HtmlControls.HtmlTableRow
            Dim formContents As Global.TCAdmin.SDK.Web.UI.PlaceHolder
            Dim bottomRow As System.Web.UI.HtmlControls.HtmlTableRow
            Dim parser As System.Web.UI.IParserAccessor = CType(panel, System.Web.UI.IParserAccessor)
            ' The table's opening and closing tags are plain literals. The rows and the
            ' placeholder must be added between them, in this order, so they render inside the
            ' table as: <table...>, TRTopRow, form contents, TRBottomRow, </table>. Reordering
            ' these calls would move rows outside the table.
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    <table  cellspacing=""0"" cellpadding=""0"" border=""0"" class=""Table"">" & vbCrLf & "        "))
            topRow = Me.__BuildControlTRTopRow()
            parser.AddParsedSubObject(topRow)
            ' Whitespace literals only keep the rendered markup indented and do not affect layout.
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "            "))
            formContents = Me.__BuildControlPlaceHolderFormContents()
            parser.AddParsedSubObject(formContents)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        "))
            bottomRow = Me.__BuildControlTRBottomRow()
            parser.AddParsedSubObject(bottomRow)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    </table>" & vbCrLf))
            Return panel
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControlTree(ByVal __ctrl As interface_base_usercontrols_dynamicforms_formviewer_ascx)
            Dim panel As Global.TCAdmin.SDK.Web.UI.Panel = Me.__BuildControlPanelContainer()
            Dim parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
            ' The panel becomes the only top-level child of this control.
            parser.AddParsedSubObject(panel)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Protected Overrides Sub FrameworkInitialize()
            ' Runs the base initialization first, then builds the tree, so every member assigned
            ' by the builders refers to a live control once this method returns.
            MyBase.FrameworkInitialize()
            Me.__BuildControlTree(Me)
        End Sub
    End Class
End Namespace
