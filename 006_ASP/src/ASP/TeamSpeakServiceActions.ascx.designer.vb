Option Strict On
Option Explicit On

Imports System.Web.UI
Imports System.Web.UI.HtmlControls

Namespace ASP
<System.Runtime.CompilerServices.CompilerGlobalScope()>
Public Class interface_gamehosting_usercontrols_teamspeakserviceactions_ascx
    Inherits Global.Web.GameHosting.TeamSpeakServiceActions

    Private Shared __initialized As Boolean

    Private Shared __stringResource As Object

    <DebuggerNonUserCode()>
    Public Sub New()
        MyBase.New()
        Me.AppRelativeVirtualPath = "~/Interface/GameHosting/UserControls/TeamSpeakServiceActions.ascx"
        If Not __initialized Then
            __stringResource = Me.ReadStringResource()
            __initialized = True
        End If
    End Sub

    '''<summary>
    '''Profile property.
    '''</summary>
    Protected ReadOnly Property Profile() As System.Web.Profile.DefaultProfile
        Get
            Return CType(Me.Context.Profile,System.Web.Profile.DefaultProfile)
        End Get
    End Property

    '''<summary>
    '''SupportAutoEvents property.
    '''</summary>
    Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
        Get
            Return false
        End Get
    End Property

    '''<summary>
    '''ApplicationInstance property.
    '''</summary>
    Protected ReadOnly Property ApplicationInstance() As global_asax
        Get
            Return CType(Me.Context.ApplicationInstance,global_asax)
        End Get
    End Property

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabelSendEmail() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
        LabelSendEmail = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelSendEmail"
        ctrl.Text = "Send Email:"
        ctrl.EnableViewState = False
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlDropDownListEmailTemplates() As Global.TCAdmin.SDK.Web.UI.DropDownList
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.DropDownList()
        DropDownListEmailTemplates = ctrl
        ctrl.SkinID = "DropDownList"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "DropDownListEmailTemplates"
        ctrl.DataTextField = "Name"
        ctrl.DataValueField = "UniqueKeyValue"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLinkButtonSendEmail() As Global.TCAdmin.SDK.Web.UI.LinkButton
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.LinkButton()
        LinkButtonSendEmail = ctrl
        ctrl.SkinID = "LinkButton"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LinkButtonSendEmail"
        ctrl.Text = "[ Send ]"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlPlaceHolderSendEmail() As Global.TCAdmin.SDK.Web.UI.PlaceHolder
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.PlaceHolder()
        PlaceHolderSendEmail = ctrl
        ctrl.ID = "PlaceHolderSendEmail"
        ctrl.RequiredPermissions = "({07405876-e8c2-4b24-a774-4ef57f596384,-1,24})({07405876-e8c2-4b24-a774-4ef57f596384,13,0})"
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        <tr>" & vbCrLf & "            <td class=""FieldValue"">"))
        Dim sendLabel As Global.TCAdmin.SDK.Web.UI.Label = Me.__BuildControlLabelSendEmail()
        parser.AddParsedSubObject(sendLabel)
        parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "            <td class=""FieldValue"">"))
        Dim templateList As Global.TCAdmin.SDK.Web.UI.DropDownList = Me.__BuildControlDropDownListEmailTemplates()
        parser.AddParsedSubObject(templateList)
        parser.AddParsedSubObject(New LiteralControl("&nbsp;"))
        Dim sendLink As Global.TCAdmin.SDK.Web.UI.LinkButton = Me.__BuildControlLinkButtonSendEmail()
        parser.AddParsedSubObject(sendLink)
        parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "        </tr>" & vbCrLf & "        <tr>" & vbCrLf & "            <td class=""TCAdmin_VerticalSpacer"" colspan=""2""></td>" & vbCrLf & "        </tr>" & vbCrLf & "    "))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLinkButtonCreateSnapShot() As Global.TCAdmin.SDK.Web.UI.LinkButton
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.LinkButton()
        LinkButtonCreateSnapShot = ctrl
        ctrl.SkinID = "LinkButton"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.EnableViewState = False
        ctrl.ID = "LinkButtonCreateSnapShot"
        ctrl.ConfirmMessage = "Are you sure you want to create a snapshot?"
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl("[ Create Snapshot ]"))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control3() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        CType(cell, IAttributeAccessor).SetAttribute("class", "FieldValue")
        Dim createLink As Global.TCAdmin.SDK.Web.UI.LinkButton = Me.__BuildControlLinkButtonCreateSnapShot()
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(createLink)
        Return cell
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabelCreateSnapShot() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
        LabelCreateSnapShot = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelCreateSnapShot"
        ctrl.EnableViewState = False
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl("Creates a snapshot of the current state of the Teamspeak service."))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabelCreateSnapShotMax() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
        LabelCreateSnapShotMax = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelCreateSnapShotMax"
        ctrl.EnableViewState = False
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control4() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        CType(cell, IAttributeAccessor).SetAttribute("class", "FieldValue")
        Dim hint As Global.TCAdmin.SDK.Web.UI.Label = Me.__BuildControlLabelCreateSnapShot()
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(hint)
        parser.AddParsedSubObject(New LiteralControl("&nbsp;"))
        Dim maxLabel As Global.TCAdmin.SDK.Web.UI.Label = Me.__BuildControlLabelCreateSnapShotMax()
        parser.AddParsedSubObject(maxLabel)
        Return cell
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control2(ByVal __ctrl As HtmlTableCellCollection)
        Dim linkCell As HtmlTableCell = Me.__BuildControl__control3()
        __ctrl.Add(linkCell)
        Dim textCell As HtmlTableCell = Me.__BuildControl__control4()
        __ctrl.Add(textCell)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlTRCreateSnapShot() As HtmlTableRow
        Dim row As New HtmlTableRow()
        TRCreateSnapShot = row
        row.ID = "TRCreateSnapShot"
        Me.__BuildControl__control2(row.Cells)
        Return row
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control6() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        CType(cell, IAttributeAccessor).SetAttribute("class", "TCAdmin_VerticalSpacer")
        cell.ColSpan = 2
        Return cell
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control5(ByVal __ctrl As HtmlTableCellCollection)
        Dim spacerCell As HtmlTableCell = Me.__BuildControl__control6()
        __ctrl.Add(spacerCell)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlTRBelowCreateSnapShot() As HtmlTableRow
        Dim row As New HtmlTableRow()
        TRBelowCreateSnapShot = row
        row.ID = "TRBelowCreateSnapShot"
        Me.__BuildControl__control5(row.Cells)
        Return row
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlPlaceHolderCreateSnapShot() As Global.TCAdmin.SDK.Web.UI.PlaceHolder
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.PlaceHolder()
        PlaceHolderCreateSnapShot = ctrl
        ctrl.ID = "PlaceHolderCreateSnapShot"
        Dim actionRow As HtmlTableRow = Me.__BuildControlTRCreateSnapShot()
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(actionRow)
        Dim spacerRow As HtmlTableRow = Me.__BuildControlTRBelowCreateSnapShot()
        parser.AddParsedSubObject(spacerRow)
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLinkButtonRestoreSnapShot() As Global.TCAdmin.SDK.Web.UI.LinkButton
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.LinkButton()
        LinkButtonRestoreSnapShot = ctrl
        ctrl.SkinID = "LinkButton"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.EnableViewState = False
        ctrl.ID = "LinkButtonRestoreSnapShot"
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl("[ Restore Snapshot ]"))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control8() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        CType(cell, IAttributeAccessor).SetAttribute("class", "FieldValue Top")
        Dim restoreLink As Global.TCAdmin.SDK.Web.UI.LinkButton = Me.__BuildControlLinkButtonRestoreSnapShot()
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(restoreLink)
        Return cell
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabelRestoreSnapShot() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
        LabelRestoreSnapShot = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelRestoreSnapShot"
        ctrl.EnableViewState = False
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl("Restore the Teamspeak service from a previously created snapshot."))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabelSnapShot() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
        LabelSnapShot = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelSnapShot"
        ctrl.EnableViewState = False
        ctrl.Text = "Snapshot:"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlDropDownListSnapShots() As Global.TCAdmin.SDK.Web.UI.DropDownList
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.DropDownList()
        DropDownListSnapShots = ctrl
        ctrl.SkinID = "DropDownList"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "DropDownListSnapShots"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlButtonRestoreSnapShot() As Global.TCAdmin.SDK.Web.UI.Button
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Button()
        ButtonRestoreSnapShot = ctrl
        ctrl.SkinID = "OKButton"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "ButtonRestoreSnapShot"
        ctrl.Text = "Restore"
        ctrl.ConfirmMessage = "Are you sure you want to restore the selected snapshot?"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlPanelRestoreSnapshot() As Global.TCAdmin.SDK.Web.UI.Panel
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Panel()
        PanelRestoreSnapshot = ctrl
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "PanelRestoreSnapshot"
        ctrl.Visible = False
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(536, 343, True))
        Dim snapShotLabel As Global.TCAdmin.SDK.Web.UI.Label = Me.__BuildControlLabelSnapShot()
        parser.AddParsedSubObject(snapShotLabel)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                        <td class=""FieldValue NoWrap"">" & vbCrLf & "                            "))
        Dim snapShotList As Global.TCAdmin.SDK.Web.UI.DropDownList = Me.__BuildControlDropDownListSnapShots()
        parser.AddParsedSubObject(snapShotList)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(879, 330, True))
        Dim restoreButton As Global.TCAdmin.SDK.Web.UI.Button = Me.__BuildControlButtonRestoreSnapShot()
        parser.AddParsedSubObject(restoreButton)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                </table>" & vbCrLf & "            "))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control9() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        CType(cell, IAttributeAccessor).SetAttribute("class", "FieldValue Top")
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
        Dim hint As Global.TCAdmin.SDK.Web.UI.Label = Me.__BuildControlLabelRestoreSnapShot()
        parser.AddParsedSubObject(hint)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
        Dim restorePanel As Global.TCAdmin.SDK.Web.UI.Panel = Me.__BuildControlPanelRestoreSnapshot()
        parser.AddParsedSubObject(restorePanel)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        Return cell
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control7(ByVal __ctrl As HtmlTableCellCollection)
        Dim linkCell As HtmlTableCell = Me.__BuildControl__control8()
        __ctrl.Add(linkCell)
        Dim textCell As HtmlTableCell = Me.__BuildControl__control9()
        __ctrl.Add(textCell)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlTRRestoreSnapShot() As HtmlTableRow
        Dim row As New HtmlTableRow()
        TRRestoreSnapShot = row
        row.ID = "TRRestoreSnapShot"
        Me.__BuildControl__control7(row.Cells)
        Return row
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control11() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        CType(cell, IAttributeAccessor).SetAttribute("class", "TCAdmin_VerticalSpacer")
        cell.ColSpan = 2
        Return cell
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control10(ByVal __ctrl As HtmlTableCellCollection)
        Dim spacerCell As HtmlTableCell = Me.__BuildControl__control11()
        __ctrl.Add(spacerCell)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlTRBelowRestoreSnapShot() As HtmlTableRow
        Dim row As New HtmlTableRow()
        TRBelowRestoreSnapShot = row
        row.ID = "TRBelowRestoreSnapShot"
        Me.__BuildControl__control10(row.Cells)
        Return row
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlPlaceHolderRestoreSnapShot() As Global.TCAdmin.SDK.Web.UI.PlaceHolder
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.PlaceHolder()
        PlaceHolderRestoreSnapShot = ctrl
        ctrl.ID = "PlaceHolderRestoreSnapShot"
        Dim actionRow As HtmlTableRow = Me.__BuildControlTRRestoreSnapShot()
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(actionRow)
        Dim spacerRow As HtmlTableRow = Me.__BuildControlTRBelowRestoreSnapShot()
        parser.AddParsedSubObject(spacerRow)
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLinkButtonPermReset() As Global.TCAdmin.SDK.Web.UI.LinkButton
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.LinkButton()
        LinkButtonPermReset = ctrl
        ctrl.SkinID = "LinkButton"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.EnableViewState = False
        ctrl.ID = "LinkButtonPermReset"
        ctrl.ConfirmMessage = "Are you sure you want to reset permissions on this Teamspeak service?"
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl("[ Reset Permissions ]"))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control13() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        CType(cell, IAttributeAccessor).SetAttribute("class", "FieldValue")
        Dim resetLink As Global.TCAdmin.SDK.Web.UI.LinkButton = Me.__BuildControlLinkButtonPermReset()
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(resetLink)
        Return cell
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabelPermReset() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
        LabelPermReset = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelPermReset"
        ctrl.EnableViewState = False
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl("Restores the default permission settings and creates a new initial administrator token."))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control14() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        CType(cell, IAttributeAccessor).SetAttribute("class", "FieldValue")
        Dim hint As Global.TCAdmin.SDK.Web.UI.Label = Me.__BuildControlLabelPermReset()
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(hint)
        Return cell
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control12(ByVal __ctrl As HtmlTableCellCollection)
        Dim linkCell As HtmlTableCell = Me.__BuildControl__control13()
        __ctrl.Add(linkCell)
        Dim textCell As HtmlTableCell = Me.__BuildControl__control14()
        __ctrl.Add(textCell)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlTRPermReset() As HtmlTableRow
        Dim row As New HtmlTableRow()
        TRPermReset = row
        row.ID = "TRPermReset"
        Me.__BuildControl__control12(row.Cells)
        Return row
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control16() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        CType(cell, IAttributeAccessor).SetAttribute("class", "TCAdmin_VerticalSpacer")
        cell.ColSpan = 2
        Return cell
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control15(ByVal __ctrl As HtmlTableCellCollection)
        Dim spacerCell As HtmlTableCell = Me.__BuildControl__control16()
        __ctrl.Add(spacerCell)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlTRBelowPermReset() As HtmlTableRow
        Dim row As New HtmlTableRow()
        TRBelowPermReset = row
        row.ID = "TRBelowPermReset"
        Me.__BuildControl__control15(row.Cells)
        Return row
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlPlaceHolderPermReset() As Global.TCAdmin.SDK.Web.UI.PlaceHolder
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.PlaceHolder()
        PlaceHolderPermReset = ctrl
        ctrl.ID = "PlaceHolderPermReset"
        Dim actionRow As HtmlTableRow = Me.__BuildControlTRPermReset()
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(actionRow)
        Dim spacerRow As HtmlTableRow = Me.__BuildControlTRBelowPermReset()
        parser.AddParsedSubObject(spacerRow)
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLinkButtonSuspendService() As Global.TCAdmin.SDK.Web.UI.LinkButton
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.LinkButton()
        LinkButtonSuspendService = ctrl
        ctrl.SkinID = "LinkButton"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.EnableViewState = False
        ctrl.ID = "LinkButtonSuspendService"
        ctrl.ConfirmMessage = "Are you sure you want to suspend this Teamspeak service?"
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl("[ Suspend ]"))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control18() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        CType(cell, IAttributeAccessor).SetAttribute("class", "FieldValue")
        Dim suspendLink As Global.TCAdmin.SDK.Web.UI.LinkButton = Me.__BuildControlLinkButtonSuspendService()
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(suspendLink)
        Return cell
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabelSuspendDescription() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
        LabelSuspendDescription = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelSuspendDescription"
        ctrl.EnableViewState = False
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl("Suspend this Teamspeak service."))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control19() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        CType(cell, IAttributeAccessor).SetAttribute("class", "FieldValue")
        Dim description As Global.TCAdmin.SDK.Web.UI.Label = Me.__BuildControlLabelSuspendDescription()
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(description)
        Return cell
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control17(ByVal __ctrl As HtmlTableCellCollection)
        Dim linkCell As HtmlTableCell = Me.__BuildControl__control18()
        __ctrl.Add(linkCell)
        Dim textCell As HtmlTableCell = Me.__BuildControl__control19()
        __ctrl.Add(textCell)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlTRSuspendService() As HtmlTableRow
        Dim row As New HtmlTableRow()
        TRSuspendService = row
        row.ID = "TRSuspendService"
        Me.__BuildControl__control17(row.Cells)
        Return row
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control21() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        CType(cell, IAttributeAccessor).SetAttribute("class", "TCAdmin_VerticalSpacer")
        cell.ColSpan = 2
        Return cell
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control20(ByVal __ctrl As HtmlTableCellCollection)
        Dim spacerCell As HtmlTableCell = Me.__BuildControl__control21()
        __ctrl.Add(spacerCell)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlTRBelowSuspendService() As HtmlTableRow
        Dim row As New HtmlTableRow()
        TRBelowSuspendService = row
        row.ID = "TRBelowSuspendService"
        Me.__BuildControl__control20(row.Cells)
        Return row
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLinkButtonEnableService() As Global.TCAdmin.SDK.Web.UI.LinkButton
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.LinkButton()
        LinkButtonEnableService = ctrl
        ctrl.SkinID = "LinkButton"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.EnableViewState = False
        ctrl.ID = "LinkButtonEnableService"
        ctrl.ConfirmMessage = "Are you sure you want to enable this Teamspeak service?"
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl("[ Enable ]"))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control23() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        CType(cell, IAttributeAccessor).SetAttribute("class", "FieldValue")
        Dim enableLink As Global.TCAdmin.SDK.Web.UI.LinkButton = Me.__BuildControlLinkButtonEnableService()
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(enableLink)
        Return cell
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabelEnableDescription() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
        LabelEnableDescription = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelEnableDescription"
        ctrl.EnableViewState = False
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl("Enable this Teamspeak service."))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control24() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        CType(cell, IAttributeAccessor).SetAttribute("class", "FieldValue")
        Dim description As Global.TCAdmin.SDK.Web.UI.Label = Me.__BuildControlLabelEnableDescription()
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(description)
        Return cell
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control22(ByVal __ctrl As HtmlTableCellCollection)
        Dim linkCell As HtmlTableCell = Me.__BuildControl__control23()
        __ctrl.Add(linkCell)
        Dim textCell As HtmlTableCell = Me.__BuildControl__control24()
        __ctrl.Add(textCell)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlTREnableService() As HtmlTableRow
        Dim row As New HtmlTableRow()
        TREnableService = row
        row.ID = "TREnableService"
        Me.__BuildControl__control22(row.Cells)
        Return row
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control26() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        CType(cell, IAttributeAccessor).SetAttribute("class", "TCAdmin_VerticalSpacer")
        cell.ColSpan = 2
        Return cell
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control25(ByVal __ctrl As HtmlTableCellCollection)
        Dim spacerCell As HtmlTableCell = Me.__BuildControl__control26()
        __ctrl.Add(spacerCell)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlTRBelowEnableService() As HtmlTableRow
        Dim row As New HtmlTableRow()
        TRBelowEnableService = row
        row.ID = "TRBelowEnableService"
        Me.__BuildControl__control25(row.Cells)
        Return row
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlPlaceHolderSuspendEnable() As Global.TCAdmin.SDK.Web.UI.PlaceHolder
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.PlaceHolder()
        PlaceHolderSuspendEnable = ctrl
        ctrl.ID = "PlaceHolderSuspendEnable"
        ctrl.RequiredPermissions = "({07405876-e8c2-4b24-a774-4ef57f596384,0,0})({d3b2aa93-7e2b-4e0d-8080-67d14b2fa8a9,3,0,256})({d3b2aa93-7e2b-4e0d-8080-67d14b2fa8a9,23,16,4})({d3b2aa93-7e2b-4e0d-8080-67d14b2fa8a9,23,32,260})({d3b2aa93-7e2b-4e0d-8080-67d14b2fa8a9,3,0,8196})({d3b2aa93-7e2b-4e0d-8080-67d14b2fa8a9,23,32,16388})"
        Dim suspendRow As HtmlTableRow = Me.__BuildControlTRSuspendService()
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(suspendRow)
        Dim suspendSpacerRow As HtmlTableRow = Me.__BuildControlTRBelowSuspendService()
        parser.AddParsedSubObject(suspendSpacerRow)
        Dim enableRow As HtmlTableRow = Me.__BuildControlTREnableService()
        parser.AddParsedSubObject(enableRow)
        Dim enableSpacerRow As HtmlTableRow = Me.__BuildControlTRBelowEnableService()
        parser.AddParsedSubObject(enableSpacerRow)
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLinkButtonChangeSlots() As Global.TCAdmin.SDK.Web.UI.LinkButton
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.LinkButton()
        LinkButtonChangeSlots = ctrl
        ctrl.SkinID = "LinkButton"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LinkButtonChangeSlots"
        ctrl.EnableViewState = False
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl("[ Change Slots ]"))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabelChangeSlotsHint() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
        LabelChangeSlotsHint = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelChangeSlotsHint"
        ctrl.EnableViewState = False
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl("Change the slots assigned to this Teamspeak service."))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabelSlots() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
        LabelSlots = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelSlots"
        ctrl.EnableViewState = False
        ctrl.Text = "Slots:"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlNumericTextBoxSlots() As Global.TCAdmin.SDK.Web.UI.NumericTextBox
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.NumericTextBox()
        NumericTextBoxSlots = ctrl
        ctrl.SkinID = "NumericTextBoxUInt"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "NumericTextBoxSlots"
        ctrl.ToolTip = "The number of slots allowed for this Teamspeak service."
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabelPackageSlots() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
        LabelPackageSlots = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelPackageSlots"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlButtonChangeSlots() As Global.TCAdmin.SDK.Web.UI.Button
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Button()
        ButtonChangeSlots = ctrl
        ctrl.SkinID = "OKButton"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "ButtonChangeSlots"
        ctrl.Text = "Change"
        ctrl.ConfirmMessage = "Are you sure you want to change the slots assigned to this Teamspeak service?"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlPanelChangeSlots() As Global.TCAdmin.SDK.Web.UI.Panel
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Panel()
        PanelChangeSlots = ctrl
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "PanelChangeSlots"
        ctrl.Visible = False
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(1209, 375, True))
        Dim slotsLabel As Global.TCAdmin.SDK.Web.UI.Label = Me.__BuildControlLabelSlots()
        parser.AddParsedSubObject(slotsLabel)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                            <td class=""FieldValue NoWrap"">" & vbCrLf & "                                "))
        Dim slotsBox As Global.TCAdmin.SDK.Web.UI.NumericTextBox = Me.__BuildControlNumericTextBoxSlots()
        parser.AddParsedSubObject(slotsBox)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
        Dim packageSlotsLabel As Global.TCAdmin.SDK.Web.UI.Label = Me.__BuildControlLabelPackageSlots()
        parser.AddParsedSubObject(packageSlotsLabel)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(1584, 366, True))
        Dim changeButton As Global.TCAdmin.SDK.Web.UI.Button = Me.__BuildControlButtonChangeSlots()
        parser.AddParsedSubObject(changeButton)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                        </tr>" & vbCrLf & "                    </table>" & vbCrLf & "                "))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlPlaceHolderChangeSlots() As Global.TCAdmin.SDK.Web.UI.PlaceHolder
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.PlaceHolder()
        PlaceHolderChangeSlots = ctrl
        ctrl.ID = "PlaceHolderChangeSlots"
        ctrl.RequiredPermissions = "({07405876-e8c2-4b24-a774-4ef57f596384,0,0})({d3b2aa93-7e2b-4e0d-8080-67d14b2fa8a9,3,0,256})({d3b2aa93-7e2b-4e0d-8080-67d14b2fa8a9,21,16,4})({d3b2aa93-7e2b-4e0d-8080-67d14b2fa8a9,21,32,260})({d3b2aa93-7e2b-4e0d-8080-67d14b2fa8a9,3,0,8192})({d3b2aa93-7e2b-4e0d-8080-67d14b2fa8a9,21,32,16384})({d3b2aa93-7e2b-4e0d-8080-67d14b2fa8a9,-1,0,8192})"
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        <tr>" & vbCrLf & "            <td class=""FieldValue Top"">" & vbCrLf & "                "))
        Dim changeLink As Global.TCAdmin.SDK.Web.UI.LinkButton = Me.__BuildControlLinkButtonChangeSlots()
        parser.AddParsedSubObject(changeLink)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            </td>" & vbCrLf & "            <td class=""FieldValue Top"">" & vbCrLf & "                "))
        Dim hint As Global.TCAdmin.SDK.Web.UI.Label = Me.__BuildControlLabelChangeSlotsHint()
        parser.AddParsedSubObject(hint)
        Dim changePanel As Global.TCAdmin.SDK.Web.UI.Panel = Me.__BuildControlPanelChangeSlots()
        parser.AddParsedSubObject(changePanel)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            </td>    " & vbCrLf & "        </tr>" & vbCrLf & "        <tr>" & vbCrLf & "            <td class=""TCAdmin_VerticalSpacer"" colspan=""2"">" & vbCrLf & "            </td>" & vbCrLf & "        </tr>" & vbCrLf & "    "))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLinkButtonChangeOwner() As Global.TCAdmin.SDK.Web.UI.LinkButton
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.LinkButton()
        LinkButtonChangeOwner = ctrl
        ctrl.SkinID = "LinkButton"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LinkButtonChangeOwner"
        ctrl.EnableViewState = False
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl("[ Change Owner ]"))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabelChangeOwnerHint() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
        LabelChangeOwnerHint = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelChangeOwnerHint"
        ctrl.EnableViewState = False
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl("Change the owner of this Teamspeak service."))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabelChangeOwner() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
        LabelChangeOwner = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelChangeOwner"
        ctrl.EnableViewState = False
        ctrl.Text = "Owner:"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlUsersServiceOwner() As interface_base_usercontrols_objectselection_users_ascx
        Dim ctrl As New interface_base_usercontrols_objectselection_users_ascx()
        UsersServiceOwner = ctrl
        ctrl.InitializeAsUserControl(Me.Page)
        ctrl.ID = "UsersServiceOwner"
        ctrl.EnableShowAll = False
        ctrl.ShowCurrentUser = True
        ctrl.SkipSecurityOnBind = True
        ctrl.AutoDataBind = False
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlButtonChangeOwner() As Global.TCAdmin.SDK.Web.UI.Button
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Button()
        ButtonChangeOwner = ctrl
        ctrl.SkinID = "OKButton"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "ButtonChangeOwner"
        ctrl.Text = "Change"
        ctrl.ConfirmMessage = "Are you sure you want to change the owner of this Teamspeak service?"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlPanelChangeOwner() As Global.TCAdmin.SDK.Web.UI.Panel
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Panel()
        PanelChangeOwner = ctrl
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "PanelChangeOwner"
        ctrl.Visible = False
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(1950, 375, True))
        Dim ownerLabel As Global.TCAdmin.SDK.Web.UI.Label = Me.__BuildControlLabelChangeOwner()
        parser.AddParsedSubObject(ownerLabel)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                            <td class=""FieldValue"">" & vbCrLf & "                                "))
        Dim ownerSelection As interface_base_usercontrols_objectselection_users_ascx = Me.__BuildControlUsersServiceOwner()
        parser.AddParsedSubObject(ownerSelection)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(2325, 366, True))
        Dim changeButton As Global.TCAdmin.SDK.Web.UI.Button = Me.__BuildControlButtonChangeOwner()
        parser.AddParsedSubObject(changeButton)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                        </tr>" & vbCrLf & "                    </table>" & vbCrLf & "                "))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlPlaceHolderChangeOwner() As Global.TCAdmin.SDK.Web.UI.PlaceHolder
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.PlaceHolder()
        PlaceHolderChangeOwner = ctrl
        ctrl.ID = "PlaceHolderChangeOwner"
        ctrl.RequiredPermissions = "({07405876-e8c2-4b24-a774-4ef57f596384,0,0})({d3b2aa93-7e2b-4e0d-8080-67d14b2fa8a9,3,0,256})({d3b2aa93-7e2b-4e0d-8080-67d14b2fa8a9,21,16,4})({d3b2aa93-7e2b-4e0d-8080-67d14b2fa8a9,21,32,260})({d3b2aa93-7e2b-4e0d-8080-67d14b2fa8a9,3,0,8196})({d3b2aa93-7e2b-4e0d-8080-67d14b2fa8a9,21,32,16388})"
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        <tr>" & vbCrLf & "            <td class=""FieldValue Top"">" & vbCrLf & "                "))
        Dim changeLink As Global.TCAdmin.SDK.Web.UI.LinkButton = Me.__BuildControlLinkButtonChangeOwner()
        parser.AddParsedSubObject(changeLink)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            </td>" & vbCrLf & "            <td class=""FieldValue Top"">" & vbCrLf & "                "))
        Dim hint As Global.TCAdmin.SDK.Web.UI.Label = Me.__BuildControlLabelChangeOwnerHint()
        parser.AddParsedSubObject(hint)
        Dim changePanel As Global.TCAdmin.SDK.Web.UI.Panel = Me.__BuildControlPanelChangeOwner()
        parser.AddParsedSubObject(changePanel)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            </td>    " & vbCrLf & "        </tr>" & vbCrLf & "        <tr>" & vbCrLf & "            <td class=""TCAdmin_VerticalSpacer"" colspan=""2"">" & vbCrLf & "            </td>" & vbCrLf & "        </tr>" & vbCrLf & "    "))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLinkButtonSetBillingInfo() As Global.TCAdmin.SDK.Web.UI.LinkButton
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.LinkButton()
        LinkButtonSetBillingInfo = ctrl
        ctrl.SkinID = "LinkButton"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LinkButtonSetBillingInfo"
        ctrl.EnableViewState = False
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl("[ Set Billing Info ]"))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabelSetBillingInfoHint() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
        LabelSetBillingInfoHint = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelSetBillingInfoHint"
        ctrl.EnableViewState = False
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl("Set the billing id and status of this Teamspeak service."))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabelBillingId() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
        LabelBillingId = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelBillingId"
        ctrl.Text = "Billing Id:"
        ctrl.EnableViewState = False
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlTextBoxBillingId() As Global.TCAdmin.SDK.Web.UI.TextBox
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.TextBox()
        TextBoxBillingId = ctrl
        ctrl.SkinID = "TextBox"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "TextBoxBillingId"
        ctrl.MaxLength = 25
        ctrl.ToolTip = "The Teamspeak service's id in your billing software."
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabelBillingStatus() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
        LabelBillingStatus = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelBillingStatus"
        ctrl.Text = "Billing Status:"
        ctrl.EnableViewState = False
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlDropDownListBillingStatus() As Global.TCAdmin.SDK.Web.UI.DropDownList
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.DropDownList()
        DropDownListBillingStatus = ctrl
        ctrl.SkinID = "DropDownList"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "DropDownListBillingStatus"
        ctrl.EnumType = "TCAdmin.SDK.Resources.Objects.BillingStatus"
        ctrl.EnumAssembly = "TCAdmin.SDK"
        ctrl.ToolTip = "The Teamspeak service's status in your billing software."
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlButtonSetBillingInfo() As Global.TCAdmin.SDK.Web.UI.Button
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Button()
        ButtonSetBillingInfo = ctrl
        ctrl.SkinID = "SaveButton"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "ButtonSetBillingInfo"
        ctrl.Text = "Save"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlPanelSetBillingInfo() As Global.TCAdmin.SDK.Web.UI.Panel
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Panel()
        PanelSetBillingInfo = ctrl
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "PanelSetBillingInfo"
        ctrl.Visible = False
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(2691, 375, True))
        Dim billingIdLabel As Global.TCAdmin.SDK.Web.UI.Label = Me.__BuildControlLabelBillingId()
        parser.AddParsedSubObject(billingIdLabel)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                            <td class=""FieldValue"">" & vbCrLf & "                                "))
        Dim billingIdBox As Global.TCAdmin.SDK.Web.UI.TextBox = Me.__BuildControlTextBoxBillingId()
        parser.AddParsedSubObject(billingIdBox)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                        </tr>" & vbCrLf & "                        <tr>" & vbCrLf & "                            <td class=""FieldName"">" & vbCrLf & "                                "))
        Dim billingStatusLabel As Global.TCAdmin.SDK.Web.UI.Label = Me.__BuildControlLabelBillingStatus()
        parser.AddParsedSubObject(billingStatusLabel)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                            <td class=""FieldValue"">" & vbCrLf & "                                "))
        Dim billingStatusList As Global.TCAdmin.SDK.Web.UI.DropDownList = Me.__BuildControlDropDownListBillingStatus()
        parser.AddParsedSubObject(billingStatusList)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(3066, 366, True))
        Dim saveButton As Global.TCAdmin.SDK.Web.UI.Button = Me.__BuildControlButtonSetBillingInfo()
        parser.AddParsedSubObject(saveButton)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                        </tr>" & vbCrLf & "                    </table>" & vbCrLf & "                "))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlPlaceHolderSetBillindInfo() As Global.TCAdmin.SDK.Web.UI.PlaceHolder
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.PlaceHolder()
        PlaceHolderSetBillindInfo = ctrl
        ctrl.ID = "PlaceHolderSetBillindInfo"
        ctrl.RequiredPermissions = "({07405876-e8c2-4b24-a774-4ef57f596384,0,0})({d3b2aa93-7e2b-4e0d-8080-67d14b2fa8a9,3,0,256})({d3b2aa93-7e2b-4e0d-8080-67d14b2fa8a9,21,16,4})({d3b2aa93-7e2b-4e0d-8080-67d14b2fa8a9,21,32,260})({d3b2aa93-7e2b-4e0d-8080-67d14b2fa8a9,3,0,8196})({d3b2aa93-7e2b-4e0d-8080-67d14b2fa8a9,21,32,16388})"
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        <tr>" & vbCrLf & "            <td class=""FieldValue Top"">" & vbCrLf & "                "))
        Dim billingLink As Global.TCAdmin.SDK.Web.UI.LinkButton = Me.__BuildControlLinkButtonSetBillingInfo()
        parser.AddParsedSubObject(billingLink)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            </td>" & vbCrLf & "            <td class=""FieldValue Top"">" & vbCrLf & "                "))
        Dim hint As Global.TCAdmin.SDK.Web.UI.Label = Me.__BuildControlLabelSetBillingInfoHint()
        parser.AddParsedSubObject(hint)
        Dim billingPanel As Global.TCAdmin.SDK.Web.UI.Panel = Me.__BuildControlPanelSetBillingInfo()
        parser.AddParsedSubObject(billingPanel)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            </td>    " & vbCrLf & "        </tr>" & vbCrLf & "        <tr>" & vbCrLf & "            <td class=""TCAdmin_VerticalSpacer"" colspan=""2"">" & vbCrLf & "            </td>" & vbCrLf & "        </tr>" & vbCrLf & "    "))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLinkButtonReinstall() As Global.TCAdmin.SDK.Web.UI.LinkButton
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.LinkButton()
        LinkButtonReinstall = ctrl
        ctrl.SkinID = "LinkButton"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LinkButtonReinstall"
        ctrl.EnableViewState = False
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl("[ Reinstall ]"))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabelReinstallTeamSpeak() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
        LabelReinstallTeamSpeak = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelReinstallTeamSpeak"
        ctrl.EnableViewState = False
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl("Reinstall this Teamspeak service."))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabelServerName() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
        LabelServerName = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelServerName"
        ctrl.EnableViewState = False
        ctrl.Text = "Server Name:"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlTextBoxServerName() As Global.TCAdmin.SDK.Web.UI.TextBox
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.TextBox()
        TextBoxServerName = ctrl
        ctrl.SkinID = "TextBox"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "TextBoxServerName"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabelWelcomeMessage() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
        LabelWelcomeMessage = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelWelcomeMessage"
        ctrl.EnableViewState = False
        ctrl.Text = "Welcome Message:"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlTextBoxWelcomeMessage() As Global.TCAdmin.SDK.Web.UI.TextBox
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.TextBox()
        TextBoxWelcomeMessage = ctrl
        ctrl.SkinID = "TextBox"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "TextBoxWelcomeMessage"
        ctrl.TextMode = System.Web.UI.WebControls.TextBoxMode.MultiLine
        ctrl.Wrap = False
        ctrl.Columns = 4
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabelPrivatePassword() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
        LabelPrivatePassword = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelPrivatePassword"
        ctrl.EnableViewState = False
        ctrl.Text = "Password:"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control28() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        CType(cell, IAttributeAccessor).SetAttribute("class", "FieldName")
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
        Dim passwordLabel As Global.TCAdmin.SDK.Web.UI.Label = Me.__BuildControlLabelPrivatePassword()
        parser.AddParsedSubObject(passwordLabel)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
        Return cell
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlTextBoxPrivatePassword() As Global.TCAdmin.SDK.Web.UI.TextBox
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.TextBox()
        TextBoxPrivatePassword = ctrl
        ctrl.SkinID = "TextBox"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "TextBoxPrivatePassword"
        ctrl.TextMode = System.Web.UI.WebControls.TextBoxMode.Password
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control29() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        CType(cell, IAttributeAccessor).SetAttribute("class", "FieldValue")
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
        Dim passwordBox As Global.TCAdmin.SDK.Web.UI.TextBox = Me.__BuildControlTextBoxPrivatePassword()
        parser.AddParsedSubObject(passwordBox)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
        Return cell
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control27(ByVal __ctrl As HtmlTableCellCollection)
        Dim nameCell As HtmlTableCell = Me.__BuildControl__control28()
        __ctrl.Add(nameCell)
        Dim valueCell As HtmlTableCell = Me.__BuildControl__control29()
        __ctrl.Add(valueCell)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlTRPrivatePassword() As HtmlTableRow
        Dim row As New HtmlTableRow()
        TRPrivatePassword = row
        row.ID = "TRPrivatePassword"
        Me.__BuildControl__control27(row.Cells)
        Return row
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlButtonReinstall() As Global.TCAdmin.SDK.Web.UI.Button
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Button()
        ButtonReinstall = ctrl
        ctrl.SkinID = "OKButton"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "ButtonReinstall"
        ctrl.Text = "Reinstall"
        ctrl.ConfirmMessage = "Are you sure you want to reinstall this Teamspeak service?"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlPanelReinstallService() As Global.TCAdmin.SDK.Web.UI.Panel
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Panel()
        PanelReinstallService = ctrl
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "PanelReinstallService"
        ctrl.Visible = False
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(3432, 361, True))
        Dim serverNameLabel As Global.TCAdmin.SDK.Web.UI.Label = Me.__BuildControlLabelServerName()
        parser.AddParsedSubObject(serverNameLabel)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                            <td class=""FieldValue"">" & vbCrLf & "                                "))
        Dim serverNameBox As Global.TCAdmin.SDK.Web.UI.TextBox = Me.__BuildControlTextBoxServerName()
        parser.AddParsedSubObject(serverNameBox)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                        </tr>" & vbCrLf & "                        <tr>" & vbCrLf & "                            <td class=""FieldName Top"">" & vbCrLf & "                                "))
        Dim welcomeLabel As Global.TCAdmin.SDK.Web.UI.Label = Me.__BuildControlLabelWelcomeMessage()
        parser.AddParsedSubObject(welcomeLabel)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                            <td class=""FieldValue Top"">" & vbCrLf & "                                "))
        Dim welcomeBox As Global.TCAdmin.SDK.Web.UI.TextBox = Me.__BuildControlTextBoxWelcomeMessage()
        parser.AddParsedSubObject(welcomeBox)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                        </tr>" & vbCrLf & "                        "))
        Dim passwordRow As HtmlTableRow = Me.__BuildControlTRPrivatePassword()
        parser.AddParsedSubObject(passwordRow)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(3793, 300, True))
        Dim reinstallButton As Global.TCAdmin.SDK.Web.UI.Button = Me.__BuildControlButtonReinstall()
        parser.AddParsedSubObject(reinstallButton)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                        </tr>" & vbCrLf & "                    </table>" & vbCrLf & "                "))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlPlaceHolderReinstall() As Global.TCAdmin.SDK.Web.UI.PlaceHolder
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.PlaceHolder()
        PlaceHolderReinstall = ctrl
        ctrl.ID = "PlaceHolderReinstall"
        ctrl.Visible = False
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        <tr>" & vbCrLf & "            <td class=""FieldValue Top"">" & vbCrLf & "                "))
        Dim reinstallLink As Global.TCAdmin.SDK.Web.UI.LinkButton = Me.__BuildControlLinkButtonReinstall()
        parser.AddParsedSubObject(reinstallLink)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            </td>" & vbCrLf & "            <td class=""FieldValue Top"">" & vbCrLf & "                "))
        Dim hint As Global.TCAdmin.SDK.Web.UI.Label = Me.__BuildControlLabelReinstallTeamSpeak()
        parser.AddParsedSubObject(hint)
        Dim reinstallPanel As Global.TCAdmin.SDK.Web.UI.Panel = Me.__BuildControlPanelReinstallService()
        parser.AddParsedSubObject(reinstallPanel)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            </td>    " & vbCrLf & "        </tr>" & vbCrLf & "        <tr>" & vbCrLf & "            <td class=""TCAdmin_VerticalSpacer"" colspan=""2"">" & vbCrLf & "            </td>" & vbCrLf & "        </tr>" & vbCrLf & "    "))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLinkButtonDeleteService() As Global.TCAdmin.SDK.Web.UI.LinkButton
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.LinkButton()
        LinkButtonDeleteService = ctrl
        ctrl.SkinID = "LinkButton"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LinkButtonDeleteService"
        ctrl.EnableViewState = False
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl("[ Delete ]"))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabelDeleteHint() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
        LabelDeleteHint = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelDeleteHint"
        ctrl.EnableViewState = False
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl("Delete this Teamspeak service."))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabelScheduleDeletion() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
        LabelScheduleDeletion = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelScheduleDeletion"
        ctrl.EnableViewState = False
        ctrl.Text = "Delete:"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRadioButtonDeleteNow() As Global.TCAdmin.SDK.Web.UI.RadioButton
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.RadioButton()
        RadioButtonDeleteNow = ctrl
        ctrl.SkinID = "RadioButton"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "RadioButtonDeleteNow"
        ctrl.Checked = True
        ctrl.GroupName = "CreateSchedule"
        ctrl.Text = "Now"
        ctrl.AutoPostBack = True
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRadioButtonDeleteTime() As Global.TCAdmin.SDK.Web.UI.RadioButton
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.RadioButton()
        RadioButtonDeleteTime = ctrl
        ctrl.SkinID = "RadioButton"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "RadioButtonDeleteTime"
        ctrl.GroupName = "CreateSchedule"
        ctrl.Text = "At the specified time"
        ctrl.AutoPostBack = True
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabelDeleteTime() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
        LabelDeleteTime = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelDeleteTime"
        ctrl.EnableViewState = False
        ctrl.Text = "Deletion Time:"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlDateTimeDeletionTime() As interface_base_usercontrols_objectselection_datetime_ascx
        Dim ctrl As New interface_base_usercontrols_objectselection_datetime_ascx()
        DateTimeDeletionTime = ctrl
        ctrl.InitializeAsUserControl(Me.Page)
        ctrl.ID = "DateTimeDeletionTime"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlButtonDeleteService() As Global.TCAdmin.SDK.Web.UI.Button
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Button()
        ButtonDeleteService = ctrl
        ctrl.SkinID = "DeleteButton"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "ButtonDeleteService"
        ctrl.Text = "Delete"
        ctrl.ConfirmMessage = "Are you sure you want to delete this Teamspeak service?"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlPanelDeleteSchedule() As Global.TCAdmin.SDK.Web.UI.Panel
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Panel()
        PanelDeleteSchedule = ctrl
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "PanelDeleteSchedule"
        ctrl.Visible = False
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(4093, 329, True))
        Dim scheduleLabel As Global.TCAdmin.SDK.Web.UI.Label = Me.__BuildControlLabelScheduleDeletion()
        parser.AddParsedSubObject(scheduleLabel)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                        <td class=""FieldValue"">" & vbCrLf & "                            "))
        Dim deleteNowRadio As Global.TCAdmin.SDK.Web.UI.RadioButton = Me.__BuildControlRadioButtonDeleteNow()
        parser.AddParsedSubObject(deleteNowRadio)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
        Dim deleteTimeRadio As Global.TCAdmin.SDK.Web.UI.RadioButton = Me.__BuildControlRadioButtonDeleteTime()
        parser.AddParsedSubObject(deleteTimeRadio)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                    <tr>" & vbCrLf & "                        <td class=""FieldName"">" & vbCrLf & "                            "))
        Dim deleteTimeLabel As Global.TCAdmin.SDK.Web.UI.Label = Me.__BuildControlLabelDeleteTime()
        parser.AddParsedSubObject(deleteTimeLabel)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                        <td class=""FieldValue"">" & vbCrLf & "                            "))
        Dim deletionTimePicker As interface_base_usercontrols_objectselection_datetime_ascx = Me.__BuildControlDateTimeDeletionTime()
        parser.AddParsedSubObject(deletionTimePicker)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(4422, 330, True))
        Dim deleteButton As Global.TCAdmin.SDK.Web.UI.Button = Me.__BuildControlButtonDeleteService()
        parser.AddParsedSubObject(deleteButton)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                </table>" & vbCrLf & "            "))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlPlaceHolderDeleteService() As Global.TCAdmin.SDK.Web.UI.PlaceHolder
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.PlaceHolder()
        PlaceHolderDeleteService = ctrl
        ctrl.ID = "PlaceHolderDeleteService"
        ctrl.RequiredPermissions = "({07405876-e8c2-4b24-a774-4ef57f596384,0,0})({d3b2aa93-7e2b-4e0d-8080-67d14b2fa8a9,3,0,256})({d3b2aa93-7e2b-4e0d-8080-67d14b2fa8a9,22,16,4})({d3b2aa93-7e2b-4e0d-8080-67d14b2fa8a9,22,32,260})({d3b2aa93-7e2b-4e0d-8080-67d14b2fa8a9,3,0,8196})({d3b2aa93-7e2b-4e0d-8080-67d14b2fa8a9,22,32,16388})({d3b2aa93-7e2b-4e0d-8080-67d14b2fa8a9,-1,0,8192})"
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    <tr>" & vbCrLf & "        <td class=""FieldValue Top"">" & vbCrLf & "            "))
        Dim deleteLink As Global.TCAdmin.SDK.Web.UI.LinkButton = Me.__BuildControlLinkButtonDeleteService()
        parser.AddParsedSubObject(deleteLink)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        </td>" & vbCrLf & "        <td class=""FieldValue Top"">" & vbCrLf & "            "))
        Dim hint As Global.TCAdmin.SDK.Web.UI.Label = Me.__BuildControlLabelDeleteHint()
        parser.AddParsedSubObject(hint)
        Dim schedulePanel As Global.TCAdmin.SDK.Web.UI.Panel = Me.__BuildControlPanelDeleteSchedule()
        parser.AddParsedSubObject(schedulePanel)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        </td>" & vbCrLf & "    </tr>" & vbCrLf & "    <tr>" & vbCrLf & "        <td class=""TCAdmin_VerticalSpacer"" colspan=""2"">" & vbCrLf & "        </td>" & vbCrLf & "    </tr>" & vbCrLf & "    "))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLinkButtonDetachService() As Global.TCAdmin.SDK.Web.UI.LinkButton
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.LinkButton()
        LinkButtonDetachService = ctrl
        ctrl.SkinID = "LinkButton"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LinkButtonDetachService"
        ctrl.EnableViewState = False
        ctrl.Text = "[ Detach ]"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabelDetachHint() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
        LabelDetachHint = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelDetachHint"
        ctrl.EnableViewState = False
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl("Delete this Teamspeak service from the DATABASE ONLY."))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabelDetachWarning() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
        LabelDetachWarning = ctrl
        ctrl.SkinID = "ErrorLabel"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelDetachWarning"
        ctrl.EnableViewState = False
        ctrl.Text = "Only use this feature if the Teamspeak server is permanently offline."
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlButtonDetachService() As Global.TCAdmin.SDK.Web.UI.Button
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Button()
        ButtonDetachService = ctrl
        ctrl.SkinID = "DeleteButton"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "ButtonDetachService"
        ctrl.Text = "Detach"
        ctrl.ConfirmMessage = "Are you sure you want to delete this Teamspeak service from the database?"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlPanelDetachService() As Global.TCAdmin.SDK.Web.UI.Panel
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Panel()
        PanelDetachService = ctrl
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "PanelDetachService"
        ctrl.Visible = False
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(4752, 417, True))
        Dim warningLabel As Global.TCAdmin.SDK.Web.UI.Label = Me.__BuildControlLabelDetachWarning()
        parser.AddParsedSubObject(warningLabel)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(5169, 368, True))
        Dim detachButton As Global.TCAdmin.SDK.Web.UI.Button = Me.__BuildControlButtonDetachService()
        parser.AddParsedSubObject(detachButton)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                </td>" & vbCrLf & "                            </tr>" & vbCrLf & "                        </table>" & vbCrLf & "                    "))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlPlaceHolderDetachService() As Global.TCAdmin.SDK.Web.UI.PlaceHolder
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.PlaceHolder()
        PlaceHolderDetachService = ctrl
        ctrl.ID = "PlaceHolderDetachService"
        ctrl.RequiredPermissions = "({07405876-e8c2-4b24-a774-4ef57f596384,0,0})"
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            <tr>" & vbCrLf & "                <td class=""FieldValue Top"">" & vbCrLf & "                    "))
        Dim detachLink As Global.TCAdmin.SDK.Web.UI.LinkButton = Me.__BuildControlLinkButtonDetachService()
        parser.AddParsedSubObject(detachLink)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                </td>" & vbCrLf & "                <td class=""FieldValue Top"">" & vbCrLf & "                    "))
        Dim hint As Global.TCAdmin.SDK.Web.UI.Label = Me.__BuildControlLabelDetachHint()
        parser.AddParsedSubObject(hint)
        Dim detachPanel As Global.TCAdmin.SDK.Web.UI.Panel = Me.__BuildControlPanelDetachService()
        parser.AddParsedSubObject(detachPanel)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                </td>" & vbCrLf & "            </tr>" & vbCrLf & "            <tr>" & vbCrLf & "                <td class=""TCAdmin_VerticalSpacer"" colspan=""2"">" & vbCrLf & "                </td>" & vbCrLf & "            </tr>" & vbCrLf & "            "))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlMessage1() As Global.TCAdmin.SDK.Web.UI.Message
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Message()
        Message1 = ctrl
        ctrl.SkinID = "Message"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "Message1"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControlTree(ByVal __ctrl As interface_gamehosting_usercontrols_teamspeakserviceactions_ascx)
        Dim sendEmailHolder As Global.TCAdmin.SDK.Web.UI.PlaceHolder = Me.__BuildControlPlaceHolderSendEmail()
        Dim parser As IParserAccessor = __ctrl
        parser.AddParsedSubObject(sendEmailHolder)
        Dim createSnapShotHolder As Global.TCAdmin.SDK.Web.UI.PlaceHolder = Me.__BuildControlPlaceHolderCreateSnapShot()
        parser.AddParsedSubObject(createSnapShotHolder)
        Dim restoreSnapShotHolder As Global.TCAdmin.SDK.Web.UI.PlaceHolder = Me.__BuildControlPlaceHolderRestoreSnapShot()
        parser.AddParsedSubObject(restoreSnapShotHolder)
        Dim permResetHolder As Global.TCAdmin.SDK.Web.UI.PlaceHolder = Me.__BuildControlPlaceHolderPermReset()
        parser.AddParsedSubObject(permResetHolder)
        Dim suspendEnableHolder As Global.TCAdmin.SDK.Web.UI.PlaceHolder = Me.__BuildControlPlaceHolderSuspendEnable()
        parser.AddParsedSubObject(suspendEnableHolder)
        Dim changeSlotsHolder As Global.TCAdmin.SDK.Web.UI.PlaceHolder = Me.__BuildControlPlaceHolderChangeSlots()
        parser.AddParsedSubObject(changeSlotsHolder)
        Dim changeOwnerHolder As Global.TCAdmin.SDK.Web.UI.PlaceHolder = Me.__BuildControlPlaceHolderChangeOwner()
        parser.AddParsedSubObject(changeOwnerHolder)
        Dim billingInfoHolder As Global.TCAdmin.SDK.Web.UI.PlaceHolder = Me.__BuildControlPlaceHolderSetBillindInfo()
        parser.AddParsedSubObject(billingInfoHolder)
        Dim reinstallHolder As Global.TCAdmin.SDK.Web.UI.PlaceHolder = Me.__BuildControlPlaceHolderReinstall()
        parser.AddParsedSubObject(reinstallHolder)
        Dim deleteServiceHolder As Global.TCAdmin.SDK.Web.UI.PlaceHolder = Me.__BuildControlPlaceHolderDeleteService()
        parser.AddParsedSubObject(deleteServiceHolder)
        Dim detachServiceHolder As Global.TCAdmin.SDK.Web.UI.PlaceHolder = Me.__BuildControlPlaceHolderDetachService()
        parser.AddParsedSubObject(detachServiceHolder)
        Dim messageControl As Global.TCAdmin.SDK.Web.UI.Message = Me.__BuildControlMessage1()
        parser.AddParsedSubObject(messageControl)
        __ctrl.SetRenderMethodDelegate(New RenderMethod(AddressOf Me.__Render__control1))
    End Sub

    Private Sub __Render__control1(ByVal __w As HtmlTextWriter, ByVal parameterContainer As Control)
        parameterContainer.Controls(0).RenderControl(__w)
        __w.Write(vbCrLf & "    ")
        parameterContainer.Controls(1).RenderControl(__w)
        __w.Write(vbCrLf & "    ")
        parameterContainer.Controls(2).RenderControl(__w)
        __w.Write(vbCrLf & "    ")
        parameterContainer.Controls(3).RenderControl(__w)
        __w.Write(vbCrLf & "    ")
        parameterContainer.Controls(4).RenderControl(__w)
        __w.Write(vbCrLf & "    ")
        parameterContainer.Controls(5).RenderControl(__w)
        __w.Write(vbCrLf & "    ")
        parameterContainer.Controls(6).RenderControl(__w)
        __w.Write(vbCrLf & "    ")
        parameterContainer.Controls(7).RenderControl(__w)
        __w.Write(vbCrLf & "    ")
        parameterContainer.Controls(8).RenderControl(__w)
        __w.Write(vbCrLf & "    " & vbCrLf & "    ")
        parameterContainer.Controls(9).RenderControl(__w)
        __w.Write(vbCrLf & "    ")
        parameterContainer.Controls(10).RenderControl(__w)
        __w.Write(vbCrLf & "    <tr>" & vbCrLf & "        <td class=""Centered"" colspan=""2"">" & vbCrLf & "            ")
        parameterContainer.Controls(11).RenderControl(__w)
        __w.Write(vbCrLf & "        </td>" & vbCrLf & "    </tr>" & vbCrLf)
    End Sub

    <DebuggerNonUserCode()>
    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize()
        Me.SetStringResourcePointer(__stringResource, 0)
        Me.__BuildControlTree(Me)
    End Sub
End Class
End Namespace
