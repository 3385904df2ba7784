Option Strict On
Option Explicit On


Namespace ASP

    <Global.System.Runtime.CompilerServices.CompilerGlobalScope()>
    Public Class interface_base_usercontrols_userpackageactions_ascx
        Inherits Global.Web.Base.UserPackageActions

        Private Shared __initialized As Boolean

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Public Sub New()
            MyBase.New()
            Me.AppRelativeVirtualPath = "~/Interface/Base/UserControls/UserPackageActions.ascx"
            If Not __initialized Then
                __initialized = True
            End If
        End Sub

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

        Protected ReadOnly Property ApplicationInstance() As global_asax
            Get
                Return CType(Me.Context.ApplicationInstance, global_asax)
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRadAjaxManager1() As Global.Telerik.Web.UI.RadAjaxManagerProxy
            Dim __ctrl As Global.Telerik.Web.UI.RadAjaxManagerProxy = New Global.Telerik.Web.UI.RadAjaxManagerProxy()
            Me.RadAjaxManager1 = __ctrl
            __ctrl.ID = "RadAjaxManager1"
            Return __ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLabelSendEmail() As Global.TCAdmin.SDK.Web.UI.Label
            Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Label = New Global.TCAdmin.SDK.Web.UI.Label()
            Me.LabelSendEmail = __ctrl
            __ctrl.SkinID = "Label"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "LabelSendEmail"
            __ctrl.Text = "Send Email:"
            __ctrl.EnableViewState = False
            Return __ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlDropDownListEmailTemplates() As Global.TCAdmin.SDK.Web.UI.DropDownList
            Dim __ctrl As Global.TCAdmin.SDK.Web.UI.DropDownList = New Global.TCAdmin.SDK.Web.UI.DropDownList()
            Me.DropDownListEmailTemplates = __ctrl
            __ctrl.SkinID = "DropDownList"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "DropDownListEmailTemplates"
            __ctrl.DataTextField = "Name"
            __ctrl.DataValueField = "UniqueKeyValue"
            Return __ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLinkButtonSendEmail() As Global.TCAdmin.SDK.Web.UI.LinkButton
            Dim __ctrl As Global.TCAdmin.SDK.Web.UI.LinkButton = New Global.TCAdmin.SDK.Web.UI.LinkButton()
            Me.LinkButtonSendEmail = __ctrl
            __ctrl.SkinID = "LinkButton"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "LinkButtonSendEmail"
            __ctrl.Text = "[ Send ]"
            Return __ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlPlaceHolderSendEmail() As Global.TCAdmin.SDK.Web.UI.PlaceHolder
            Dim __ctrl As Global.TCAdmin.SDK.Web.UI.PlaceHolder = New Global.TCAdmin.SDK.Web.UI.PlaceHolder()
            Me.PlaceHolderSendEmail = __ctrl
            __ctrl.ID = "PlaceHolderSendEmail"
            Dim __ctrl1 As Global.TCAdmin.SDK.Web.UI.Label
            Dim __ctrl2 As Global.TCAdmin.SDK.Web.UI.DropDownList
            Dim __ctrl3 As Global.TCAdmin.SDK.Web.UI.LinkButton
            Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
            __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "    <tr>" & vbCrLf & "        <td class=""FieldValue"">"))
            __ctrl1 = Me.__BuildControlLabelSendEmail()
            __parser.AddParsedSubObject(__ctrl1)
            __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("</td>" & vbCrLf & "        <td class=""FieldValue"">"))
            __ctrl2 = Me.__BuildControlDropDownListEmailTemplates()
            __parser.AddParsedSubObject(__ctrl2)
            __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("&nbsp;"))
            __ctrl3 = Me.__BuildControlLinkButtonSendEmail()
            __parser.AddParsedSubObject(__ctrl3)
            __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("</td>" & vbCrLf & "    </tr>" & vbCrLf & "    <tr>" & vbCrLf & "        <td class=""TCAdmin_VerticalSpacer"" colspan=""2""></td>" & vbCrLf & "    </tr>" & vbCrLf & "    "))
            Return __ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLinkButtonSuspendUserPackage() As Global.TCAdmin.SDK.Web.UI.LinkButton
            Dim __ctrl As Global.TCAdmin.SDK.Web.UI.LinkButton = New Global.TCAdmin.SDK.Web.UI.LinkButton()
            Me.LinkButtonSuspendUserPackage = __ctrl
            __ctrl.SkinID = "LinkButton"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.EnableViewState = False
            __ctrl.ID = "LinkButtonSuspendUserPackage"
            __ctrl.ConfirmMessage = "Are you sure you want to suspend this package?"
            Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
            __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("[ Suspend Package ]"))
            Return __ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control3() As Global.System.Web.UI.HtmlControls.HtmlTableCell
            Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
            CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldValue")
            Dim __ctrl1 As Global.TCAdmin.SDK.Web.UI.LinkButton = Me.__BuildControlLinkButtonSuspendUserPackage()
            Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
            __parser.AddParsedSubObject(__ctrl1)
            Return __ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLabelSuspendDescription() As Global.TCAdmin.SDK.Web.UI.Label
            Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Label = New Global.TCAdmin.SDK.Web.UI.Label()
            Me.LabelSuspendDescription = __ctrl
            __ctrl.SkinID = "Label"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "LabelSuspendDescription"
            __ctrl.EnableViewState = False
            Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
            __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("Suspend this package only. Related services will not be affected."))
            Return __ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control4() As Global.System.Web.UI.HtmlControls.HtmlTableCell
            Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
            CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldValue")
            Dim __ctrl1 As Global.TCAdmin.SDK.Web.UI.Label = Me.__BuildControlLabelSuspendDescription()
            Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
            __parser.AddParsedSubObject(__ctrl1)
            Return __ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control2(ByVal __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCellCollection)
            Dim __ctrl1 As Global.System.Web.UI.HtmlControls.HtmlTableCell = Me.__BuildControl__control3()
            __ctrl.Add(__ctrl1)
            Dim __ctrl2 As Global.System.Web.UI.HtmlControls.HtmlTableCell = Me.__BuildControl__control4()
            __ctrl.Add(__ctrl2)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlTRUserPackageSuspendUserPackage() As Global.System.Web.UI.HtmlControls.HtmlTableRow
            Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableRow = New Global.System.Web.UI.HtmlControls.HtmlTableRow()
            Me.TRUserPackageSuspendUserPackage = __ctrl
            __ctrl.ID = "TRUserPackageSuspendUserPackage"
            Me.__BuildControl__control2(__ctrl.Cells)
            Return __ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control6() As Global.System.Web.UI.HtmlControls.HtmlTableCell
            Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
            CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "TCAdmin_VerticalSpacer")
            __ctrl.ColSpan = 2
            Return __ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control5(ByVal __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCellCollection)
            Dim __ctrl1 As Global.System.Web.UI.HtmlControls.HtmlTableCell = Me.__BuildControl__control6()
            __ctrl.Add(__ctrl1)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlTRBelowUserPackageSuspendUserPackage() As Global.System.Web.UI.HtmlControls.HtmlTableRow
            Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableRow = New Global.System.Web.UI.HtmlControls.HtmlTableRow()
            Me.TRBelowUserPackageSuspendUserPackage = __ctrl
            __ctrl.ID = "TRBelowUserPackageSuspendUserPackage"
            Me.__BuildControl__control5(__ctrl.Cells)
            Return __ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLinkButtonSuspendAll() As Global.TCAdmin.SDK.Web.UI.LinkButton
            Dim __ctrl As Global.TCAdmin.SDK.Web.UI.LinkButton = New Global.TCAdmin.SDK.Web.UI.LinkButton()
            Me.LinkButtonSuspendAll = __ctrl
            __ctrl.SkinID = "LinkButton"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "LinkButtonSuspendAll"
            __ctrl.EnableViewState = False
            __ctrl.ConfirmMessage = "Are you sure you want to suspend this package and related services?"
            Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
            __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("[ Suspend All ]"))
            Return __ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control8() As Global.System.Web.UI.HtmlControls.HtmlTableCell
            Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
            CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldValue")
            Dim __ctrl1 As Global.TCAdmin.SDK.Web.UI.LinkButton
            Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
            __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "            "))
            __ctrl1 = Me.__BuildControlLinkButtonSuspendAll()
            __parser.AddParsedSubObject(__ctrl1)
            Return __ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLabelSuspendAllDescription() As Global.TCAdmin.SDK.Web.UI.Label
            Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Label = New Global.TCAdmin.SDK.Web.UI.Label()
            Me.LabelSuspendAllDescription = __ctrl
            __ctrl.SkinID = "Label"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "LabelSuspendAllDescription"
            __ctrl.EnableViewState = False
            Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
            __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("Suspend this package and all related services."))
            Return __ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control9() As Global.System.Web.UI.HtmlControls.HtmlTableCell
            Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
            CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldValue")
            Dim __ctrl1 As Global.TCAdmin.SDK.Web.UI.Label
            Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
            __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "            "))
            __ctrl1 = Me.__BuildControlLabelSuspendAllDescription()
            __parser.AddParsedSubObject(__ctrl1)
            Return __ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control7(ByVal __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCellCollection)
            Dim __ctrl1 As Global.System.Web.UI.HtmlControls.HtmlTableCell = Me.__BuildControl__control8()
            __ctrl.Add(__ctrl1)
            Dim __ctrl2 As Global.System.Web.UI.HtmlControls.HtmlTableCell = Me.__BuildControl__control9()
            __ctrl.Add(__ctrl2)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlTRUserPackageSuspendAll() As Global.System.Web.UI.HtmlControls.HtmlTableRow
            Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableRow = New Global.System.Web.UI.HtmlControls.HtmlTableRow()
            Me.TRUserPackageSuspendAll = __ctrl
            __ctrl.ID = "TRUserPackageSuspendAll"
            Me.__BuildControl__control7(__ctrl.Cells)
            Return __ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control11() As Global.System.Web.UI.HtmlControls.HtmlTableCell
            Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
            CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "TCAdmin_VerticalSpacer")
            __ctrl.ColSpan = 2
            Return __ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control10(ByVal __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCellCollection)
            Dim __ctrl1 As Global.System.Web.UI.HtmlControls.HtmlTableCell = Me.__BuildControl__control11()
            __ctrl.Add(__ctrl1)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlTRBelowUserPackageSuspendAll() As Global.System.Web.UI.HtmlControls.HtmlTableRow
            Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableRow = New Global.System.Web.UI.HtmlControls.HtmlTableRow()
            Me.TRBelowUserPackageSuspendAll = __ctrl
            __ctrl.ID = "TRBelowUserPackageSuspendAll"
            Me.__BuildControl__control10(__ctrl.Cells)
            Return __ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlPlaceHolderActive() As Global.TCAdmin.SDK.Web.UI.PlaceHolder
            Dim __ctrl As Global.TCAdmin.SDK.Web.UI.PlaceHolder = New Global.TCAdmin.SDK.Web.UI.PlaceHolder()
            Me.PlaceHolderActive = __ctrl
            __ctrl.ID = "PlaceHolderActive"
            __ctrl.RequiredPermissions = "({07405876-e8c2-4b24-a774-4ef57f596384,0,8})({07405876-e8c2-4b24-a774-4ef57f596384,19,16})"
            Dim __ctrl1 As Global.System.Web.UI.HtmlControls.HtmlTableRow = Me.__BuildControlTRUserPackageSuspendUserPackage()
            Dim __ctrl2 As Global.System.Web.UI.HtmlControls.HtmlTableRow
            Dim __ctrl3 As Global.System.Web.UI.HtmlControls.HtmlTableRow
            Dim __ctrl4 As Global.System.Web.UI.HtmlControls.HtmlTableRow
            Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
            __parser.AddParsedSubObject(__ctrl1)
            __ctrl2 = Me.__BuildControlTRBelowUserPackageSuspendUserPackage()
            __parser.AddParsedSubObject(__ctrl2)
            __ctrl3 = Me.__BuildControlTRUserPackageSuspendAll()
            __parser.AddParsedSubObject(__ctrl3)
            __ctrl4 = Me.__BuildControlTRBelowUserPackageSuspendAll()
            __parser.AddParsedSubObject(__ctrl4)
            Return __ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLinkButtonEnableUserPackage() As Global.TCAdmin.SDK.Web.UI.LinkButton
            Dim __ctrl As Global.TCAdmin.SDK.Web.UI.LinkButton = New Global.TCAdmin.SDK.Web.UI.LinkButton()
            Me.LinkButtonEnableUserPackage = __ctrl
            __ctrl.SkinID = "LinkButton"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.EnableViewState = False
            __ctrl.ID = "LinkButtonEnableUserPackage"
            __ctrl.ConfirmMessage = "Are you sure you want to enable this package?"
            Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
            __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("[ Enable Package ]"))
            Return __ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control13() As Global.System.Web.UI.HtmlControls.HtmlTableCell
            Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
            CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldValue")
            Dim __ctrl1 As Global.TCAdmin.SDK.Web.UI.LinkButton = Me.__BuildControlLinkButtonEnableUserPackage()
            Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
            __parser.AddParsedSubObject(__ctrl1)
            Return __ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLabelEnableDescription() As Global.TCAdmin.SDK.Web.UI.Label
            Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Label = New Global.TCAdmin.SDK.Web.UI.Label()
            Me.LabelEnableDescription = __ctrl
            __ctrl.SkinID = "Label"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "LabelEnableDescription"
            __ctrl.EnableViewState = False
            Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
            __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("Enable this package only. Related services will not be affected."))
            Return __ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control14() As Global.System.Web.UI.HtmlControls.HtmlTableCell
            Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
            CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldValue")
            Dim __ctrl1 As Global.TCAdmin.SDK.Web.UI.Label
            Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
            __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                "))
            __ctrl1 = Me.__BuildControlLabelEnableDescription()
            __parser.AddParsedSubObject(__ctrl1)
            Return __ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control12(ByVal __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCellCollection)
            Dim __ctrl1 As Global.System.Web.UI.HtmlControls.HtmlTableCell = Me.__BuildControl__control13()
            __ctrl.Add(__ctrl1)
            Dim __ctrl2 As Global.System.Web.UI.HtmlControls.HtmlTableCell = Me.__BuildControl__control14()
            __ctrl.Add(__ctrl2)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlTRUserPackageEnableUserPackage() As Global.System.Web.UI.HtmlControls.HtmlTableRow
            Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableRow = New Global.System.Web.UI.HtmlControls.HtmlTableRow()
            Me.TRUserPackageEnableUserPackage = __ctrl
            __ctrl.ID = "TRUserPackageEnableUserPackage"
            Me.__BuildControl__control12(__ctrl.Cells)
            Return __ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control16() As Global.System.Web.UI.HtmlControls.HtmlTableCell
            Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
            CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "TCAdmin_VerticalSpacer")
            __ctrl.ColSpan = 2
            Return __ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control15(ByVal __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCellCollection)
            Dim __ctrl1 As Global.System.Web.UI.HtmlControls.HtmlTableCell = Me.__BuildControl__control16()
            __ctrl.Add(__ctrl1)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlTRBelowUserPackageEnableUserPackage() As Global.System.Web.UI.HtmlControls.HtmlTableRow
            Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableRow = New Global.System.Web.UI.HtmlControls.HtmlTableRow()
            Me.TRBelowUserPackageEnableUserPackage = __ctrl
            __ctrl.ID = "TRBelowUserPackageEnableUserPackage"
            Me.__BuildControl__control15(__ctrl.Cells)
            Return __ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLinkButtonEnableAll() As Global.TCAdmin.SDK.Web.UI.LinkButton
            Dim __ctrl As Global.TCAdmin.SDK.Web.UI.LinkButton = New Global.TCAdmin.SDK.Web.UI.LinkButton()
            Me.LinkButtonEnableAll = __ctrl
            __ctrl.SkinID = "LinkButton"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "LinkButtonEnableAll"
            __ctrl.EnableViewState = False
            __ctrl.ConfirmMessage = "Are you sure you want to enable this package and related services?"
            Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
            __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("[ Enable All ]"))
            Return __ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control18() As Global.System.Web.UI.HtmlControls.HtmlTableCell
            Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
            CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldValue")
            Dim __ctrl1 As Global.TCAdmin.SDK.Web.UI.LinkButton
            Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
            __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                "))
            __ctrl1 = Me.__BuildControlLinkButtonEnableAll()
            __parser.AddParsedSubObject(__ctrl1)
            Return __ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLabelEnableAllDescription() As Global.TCAdmin.SDK.Web.UI.Label
            Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Label = New Global.TCAdmin.SDK.Web.UI.Label()
            Me.LabelEnableAllDescription = __ctrl
            __ctrl.SkinID = "Label"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "LabelEnableAllDescription"
            __ctrl.EnableViewState = False
            Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
            __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("Enable this package and all related services."))
            Return __ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control19() As Global.System.Web.UI.HtmlControls.HtmlTableCell
            Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
            CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldValue")
            Dim __ctrl1 As Global.TCAdmin.SDK.Web.UI.Label
            Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
            __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                "))
            __ctrl1 = Me.__BuildControlLabelEnableAllDescription()
            __parser.AddParsedSubObject(__ctrl1)
            Return __ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control17(ByVal __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCellCollection)
            Dim __ctrl1 As Global.System.Web.UI.HtmlControls.HtmlTableCell = Me.__BuildControl__control18()
            __ctrl.Add(__ctrl1)
            Dim __ctrl2 As Global.System.Web.UI.HtmlControls.HtmlTableCell = Me.__BuildControl__control19()
            __ctrl.Add(__ctrl2)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlTRUserPackageEnableAll() As Global.System.Web.UI.HtmlControls.HtmlTableRow
            Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableRow = New Global.System.Web.UI.HtmlControls.HtmlTableRow()
            Me.TRUserPackageEnableAll = __ctrl
            __ctrl.ID = "TRUserPackageEnableAll"
            Me.__BuildControl__control17(__ctrl.Cells)
            Return __ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control21() As Global.System.Web.UI.HtmlControls.HtmlTableCell
            Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
            CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "TCAdmin_VerticalSpacer")
            __ctrl.ColSpan = 2
            Return __ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control20(ByVal __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCellCollection)
            Dim __ctrl1 As Global.System.Web.UI.HtmlControls.HtmlTableCell = Me.__BuildControl__control21()
            __ctrl.Add(__ctrl1)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlTRBelowUserPackageEnableAll() As Global.System.Web.UI.HtmlControls.HtmlTableRow
            Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableRow = New Global.System.Web.UI.HtmlControls.HtmlTableRow()
            Me.TRBelowUserPackageEnableAll = __ctrl
            __ctrl.ID = "TRBelowUserPackageEnableAll"
            Me.__BuildControl__control20(__ctrl.Cells)
            Return __ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlPlaceHolderInactive() As Global.TCAdmin.SDK.Web.UI.PlaceHolder
            Dim __ctrl As Global.TCAdmin.SDK.Web.UI.PlaceHolder = New Global.TCAdmin.SDK.Web.UI.PlaceHolder()
            Me.PlaceHolderInactive = __ctrl
            __ctrl.ID = "PlaceHolderInactive"
            __ctrl.RequiredPermissions = "({07405876-e8c2-4b24-a774-4ef57f596384,0,8})({07405876-e8c2-4b24-a774-4ef57f596384,19,16})"
            Dim __ctrl1 As Global.System.Web.UI.HtmlControls.HtmlTableRow = Me.__BuildControlTRUserPackageEnableUserPackage()
            Dim __ctrl2 As Global.System.Web.UI.HtmlControls.HtmlTableRow
            Dim __ctrl3 As Global.System.Web.UI.HtmlControls.HtmlTableRow
            Dim __ctrl4 As Global.System.Web.UI.HtmlControls.HtmlTableRow
            Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
            __parser.AddParsedSubObject(__ctrl1)
            __ctrl2 = Me.__BuildControlTRBelowUserPackageEnableUserPackage()
            __parser.AddParsedSubObject(__ctrl2)
            __ctrl3 = Me.__BuildControlTRUserPackageEnableAll()
            __parser.AddParsedSubObject(__ctrl3)
            __ctrl4 = Me.__BuildControlTRBelowUserPackageEnableAll()
            __parser.AddParsedSubObject(__ctrl4)
            Return __ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLinkButtonDelete() As Global.TCAdmin.SDK.Web.UI.LinkButton
            Dim __ctrl As Global.TCAdmin.SDK.Web.UI.LinkButton = New Global.TCAdmin.SDK.Web.UI.LinkButton()
            Me.LinkButtonDelete = __ctrl
            __ctrl.SkinID = "LinkButton"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "LinkButtonDelete"
            __ctrl.EnableViewState = False
            __ctrl.ConfirmMessage = "Are you sure you want to delete this package and related services?"
            Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
            __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("[ Delete ]"))
            Return __ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control23() As Global.System.Web.UI.HtmlControls.HtmlTableCell
            Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
            CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldValue")
            Dim __ctrl1 As Global.TCAdmin.SDK.Web.UI.LinkButton
            Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
            __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "            "))
            __ctrl1 = Me.__BuildControlLinkButtonDelete()
            __parser.AddParsedSubObject(__ctrl1)
            Return __ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLabelDeleteDescription() As Global.TCAdmin.SDK.Web.UI.Label
            Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Label = New Global.TCAdmin.SDK.Web.UI.Label()
            Me.LabelDeleteDescription = __ctrl
            __ctrl.SkinID = "Label"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "LabelDeleteDescription"
            __ctrl.EnableViewState = False
            Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
            __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("Delete this package and related services."))
            Return __ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLabelDeleteDescription2() As Global.TCAdmin.SDK.Web.UI.Label
            Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Label = New Global.TCAdmin.SDK.Web.UI.Label()
            Me.LabelDeleteDescription2 = __ctrl
            __ctrl.SkinID = "Label"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "LabelDeleteDescription2"
            __ctrl.EnableViewState = False
            __ctrl.Visible = False
            Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
            __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("Delete this package."))
            Return __ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control24() As Global.System.Web.UI.HtmlControls.HtmlTableCell
            Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
            CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldValue")
            Dim __ctrl1 As Global.TCAdmin.SDK.Web.UI.Label = Me.__BuildControlLabelDeleteDescription()
            Dim __ctrl2 As Global.TCAdmin.SDK.Web.UI.Label
            Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
            __parser.AddParsedSubObject(__ctrl1)
            __ctrl2 = Me.__BuildControlLabelDeleteDescription2()
            __parser.AddParsedSubObject(__ctrl2)
            Return __ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control22(ByVal __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCellCollection)
            Dim __ctrl1 As Global.System.Web.UI.HtmlControls.HtmlTableCell = Me.__BuildControl__control23()
            __ctrl.Add(__ctrl1)
            Dim __ctrl2 As Global.System.Web.UI.HtmlControls.HtmlTableCell = Me.__BuildControl__control24()
            __ctrl.Add(__ctrl2)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlTRUserPackageDelete() As Global.System.Web.UI.HtmlControls.HtmlTableRow
            Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableRow = New Global.System.Web.UI.HtmlControls.HtmlTableRow()
            Me.TRUserPackageDelete = __ctrl
            __ctrl.ID = "TRUserPackageDelete"
            Me.__BuildControl__control22(__ctrl.Cells)
            Return __ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control26() As Global.System.Web.UI.HtmlControls.HtmlTableCell
            Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
            CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "TCAdmin_VerticalSpacer")
            __ctrl.ColSpan = 2
            Return __ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control25(ByVal __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCellCollection)
            Dim __ctrl1 As Global.System.Web.UI.HtmlControls.HtmlTableCell = Me.__BuildControl__control26()
            __ctrl.Add(__ctrl1)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlTRBelowUserPackageDelete() As Global.System.Web.UI.HtmlControls.HtmlTableRow
            Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableRow = New Global.System.Web.UI.HtmlControls.HtmlTableRow()
            Me.TRBelowUserPackageDelete = __ctrl
            __ctrl.ID = "TRBelowUserPackageDelete"
            Me.__BuildControl__control25(__ctrl.Cells)
            Return __ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlPlaceHolderDelete() As Global.TCAdmin.SDK.Web.UI.PlaceHolder
            Dim __ctrl As Global.TCAdmin.SDK.Web.UI.PlaceHolder = New Global.TCAdmin.SDK.Web.UI.PlaceHolder()
            Me.PlaceHolderDelete = __ctrl
            __ctrl.ID = "PlaceHolderDelete"
            __ctrl.RequiredPermissions = "({07405876-e8c2-4b24-a774-4ef57f596384,0,8})({07405876-e8c2-4b24-a774-4ef57f596384,21,16})"
            Dim __ctrl1 As Global.System.Web.UI.HtmlControls.HtmlTableRow = Me.__BuildControlTRUserPackageDelete()
            Dim __ctrl2 As Global.System.Web.UI.HtmlControls.HtmlTableRow
            Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
            __parser.AddParsedSubObject(__ctrl1)
            __ctrl2 = Me.__BuildControlTRBelowUserPackageDelete()
            __parser.AddParsedSubObject(__ctrl2)
            Return __ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlMessage1() As Global.TCAdmin.SDK.Web.UI.Message
            Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Message = New Global.TCAdmin.SDK.Web.UI.Message()
            Me.Message1 = __ctrl
            __ctrl.SkinID = "Message"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "Message1"
            Return __ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControlTree(ByVal __ctrl As interface_base_usercontrols_userpackageactions_ascx)
            Dim __ctrl1 As Global.Telerik.Web.UI.RadAjaxManagerProxy = Me.__BuildControlRadAjaxManager1()
            Dim __ctrl2 As Global.TCAdmin.SDK.Web.UI.PlaceHolder
            Dim __ctrl3 As Global.TCAdmin.SDK.Web.UI.PlaceHolder
            Dim __ctrl4 As Global.TCAdmin.SDK.Web.UI.PlaceHolder
            Dim __ctrl5 As Global.TCAdmin.SDK.Web.UI.PlaceHolder
            Dim __ctrl6 As Global.TCAdmin.SDK.Web.UI.Message
            Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
            __parser.AddParsedSubObject(__ctrl1)
            __ctrl2 = Me.__BuildControlPlaceHolderSendEmail()
            __parser.AddParsedSubObject(__ctrl2)
            __ctrl3 = Me.__BuildControlPlaceHolderActive()
            __parser.AddParsedSubObject(__ctrl3)
            __ctrl4 = Me.__BuildControlPlaceHolderInactive()
            __parser.AddParsedSubObject(__ctrl4)
            __ctrl5 = Me.__BuildControlPlaceHolderDelete()
            __parser.AddParsedSubObject(__ctrl5)
            __ctrl6 = Me.__BuildControlMessage1()
            __parser.AddParsedSubObject(__ctrl6)
            __ctrl.SetRenderMethodDelegate(New Global.System.Web.UI.RenderMethod(AddressOf Me.__Render__control1))
        End Sub

        Private Sub __Render__control1(ByVal __w As Global.System.Web.UI.HtmlTextWriter, ByVal parameterContainer As Global.System.Web.UI.Control)
            parameterContainer.Controls(0).RenderControl(__w)
            __w.Write(vbCrLf)
            parameterContainer.Controls(1).RenderControl(__w)
            __w.Write(vbCrLf & "    ")
            parameterContainer.Controls(2).RenderControl(__w)
            __w.Write(vbCrLf & "    ")
            parameterContainer.Controls(3).RenderControl(__w)
            __w.Write(vbCrLf & "    ")
            parameterContainer.Controls(4).RenderControl(__w)
            __w.Write(vbCrLf & "    <tr>" & vbCrLf & "        <td class=""Centered"" colspan=""2"">" & vbCrLf & "            ")
            parameterContainer.Controls(5).RenderControl(__w)
            __w.Write(vbCrLf & "        </td>" & vbCrLf & "    </tr>" & vbCrLf)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Protected Overrides Sub FrameworkInitialize()
            MyBase.FrameworkInitialize()
            Me.__BuildControlTree(Me)
        End Sub
    End Class
End Namespace
