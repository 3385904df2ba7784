Option Strict On
Option Explicit On

Imports Web.GameHosting
Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports Telerik.Web.UI

Namespace Global.ASP
    Partial Public Class interface_gamehosting_usercontrols_gamedetails_ascx
        Inherits Global.Web.GameHosting.GameDetails

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control98() As HtmlTableCell
            Dim cell As New HtmlTableCell("td")
            CType(cell, IAttributeAccessor).SetAttribute("class", "FieldName")
            Dim label As Global.TCAdmin.SDK.Web.UI.Label = __BuildControlLabelGameTrackerDotCom()
            Dim parser As IParserAccessor = cell
            parser.AddParsedSubObject(label)
            Return cell
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlDropDownListGameTrackerDotCom() As Global.TCAdmin.SDK.Web.UI.DropDownList
            Dim dropDown As New Global.TCAdmin.SDK.Web.UI.DropDownList()
            DropDownListGameTrackerDotCom = dropDown
            dropDown.SkinID = "DropDownList"
            dropDown.ApplyStyleSheetSkin(Me.Page)
            dropDown.ID = "DropDownListGameTrackerDotCom"
            Return dropDown
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control99() As HtmlTableCell
            Dim cell As New HtmlTableCell("td")
            CType(cell, IAttributeAccessor).SetAttribute("class", "FieldValue")
            Dim dropDown As Global.TCAdmin.SDK.Web.UI.DropDownList
            Dim parser As IParserAccessor = cell
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
            dropDown = __BuildControlDropDownListGameTrackerDotCom()
            parser.AddParsedSubObject(dropDown)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
            Return cell
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control97(ByVal __ctrl As HtmlTableCellCollection)
            Dim nameCell As HtmlTableCell = __BuildControl__control98()
            __ctrl.Add(nameCell)
            Dim valueCell As HtmlTableCell = __BuildControl__control99()
            __ctrl.Add(valueCell)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControlTRGameTrackerDotCom() As HtmlTableRow
            Dim row As New HtmlTableRow()
            TRGameTrackerDotCom = row
            row.ID = "TRGameTrackerDotCom"
            __BuildControl__control97(row.Cells)
            Return row
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlLabelLinksTemplate() As Global.TCAdmin.SDK.Web.UI.Label
            Dim label As New Global.TCAdmin.SDK.Web.UI.Label()
            LabelLinksTemplate = label
            label.SkinID = "Label"
            label.ApplyStyleSheetSkin(Me.Page)
            label.ID = "LabelLinksTemplate"
            label.EnableViewState = False
            label.Text = "Links:"
            Return label
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control101() As HtmlTableCell
            Dim cell As New HtmlTableCell("td")
            CType(cell, IAttributeAccessor).SetAttribute("class", "FieldName")
            Dim label As Global.TCAdmin.SDK.Web.UI.Label = __BuildControlLabelLinksTemplate()
            Dim parser As IParserAccessor = cell
            parser.AddParsedSubObject(label)
            Return cell
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlDropDownListLinksTemplate() As Global.TCAdmin.SDK.Web.UI.DropDownList
            Dim dropDown As New Global.TCAdmin.SDK.Web.UI.DropDownList()
            DropDownListLinksTemplate = dropDown
            dropDown.SkinID = "DropDownList"
            dropDown.ApplyStyleSheetSkin(Me.Page)
            dropDown.ID = "DropDownListLinksTemplate"
            Return dropDown
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control102() As HtmlTableCell
            Dim cell As New HtmlTableCell("td")
            CType(cell, IAttributeAccessor).SetAttribute("class", "FieldValue")
            Dim dropDown As Global.TCAdmin.SDK.Web.UI.DropDownList
            Dim parser As IParserAccessor = cell
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
            dropDown = __BuildControlDropDownListLinksTemplate()
            parser.AddParsedSubObject(dropDown)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
            Return cell
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control100(ByVal __ctrl As HtmlTableCellCollection)
            Dim nameCell As HtmlTableCell = __BuildControl__control101()
            __ctrl.Add(nameCell)
            Dim valueCell As HtmlTableCell = __BuildControl__control102()
            __ctrl.Add(valueCell)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControlTRLinksTemplate() As HtmlTableRow
            Dim row As New HtmlTableRow()
            TRLinksTemplate = row
            row.ID = "TRLinksTemplate"
            __BuildControl__control100(row.Cells)
            Return row
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlPanelTemplates() As Global.TCAdmin.SDK.Web.UI.Panel
            Dim panel As New Global.TCAdmin.SDK.Web.UI.Panel()
            PanelTemplates = panel
            panel.ApplyStyleSheetSkin(Me.Page)
            panel.ID = "PanelTemplates"
            Dim labelFilesAndDirectories As Global.TCAdmin.SDK.Web.UI.Label
            Dim dropDownPunkbuster As Global.TCAdmin.SDK.Web.UI.DropDownList
            Dim labelFileManager As Global.TCAdmin.SDK.Web.UI.Label
            Dim dropDownFileManager As Global.TCAdmin.SDK.Web.UI.DropDownList
            Dim rowTextConsole, rowWebConsole As HtmlTableRow
            Dim labelFeaturePermissions As Global.TCAdmin.SDK.Web.UI.Label
            Dim dropDownFeaturePermissions As Global.TCAdmin.SDK.Web.UI.DropDownList
            Dim rowIdentity, rowFastDownload, rowFileSystemPermissions As HtmlTableRow
            Dim dropDownFilesAndDirectories As Global.TCAdmin.SDK.Web.UI.DropDownList
            Dim rowQueryMonitoring, rowCustomVariables, rowScripts, rowMods, rowMapPacks, rowUpdates, rowKeys, rowMail, rowBukGet, rowGameTracker, rowGamePorts, rowLinks As HtmlTableRow
            Dim labelGeneralSettings As Global.TCAdmin.SDK.Web.UI.Label
            Dim dropDownGeneralSettings As Global.TCAdmin.SDK.Web.UI.DropDownList
            Dim rowGameCommandLine As HtmlTableRow
            Dim labelSteam As Global.TCAdmin.SDK.Web.UI.Label
            Dim dropDownSteam As Global.TCAdmin.SDK.Web.UI.DropDownList
            Dim labelPunkbuster As Global.TCAdmin.SDK.Web.UI.Label
            Dim parser As IParserAccessor = panel
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(8666, 375, True))
            labelFilesAndDirectories = __BuildControlLabelFilesAndDirectoriesTemplate()
            parser.AddParsedSubObject(labelFilesAndDirectories)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                            <td class=""FieldValue"">" & vbCrLf & "                                "))
            dropDownFilesAndDirectories = __BuildControlDropDownListFileAndDirectoriesTemplate()
            parser.AddParsedSubObject(dropDownFilesAndDirectories)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                        </tr>" & vbCrLf & "                        "))
            rowGamePorts = __BuildControlTRGamePortsTemplate()
            parser.AddParsedSubObject(rowGamePorts)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        <tr>" & vbCrLf & "                            <td class=""FieldName"">" & vbCrLf & "                                "))
            labelGeneralSettings = __BuildControlLabelGeneralSettingsTemplate()
            parser.AddParsedSubObject(labelGeneralSettings)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                            <td class=""FieldValue"">" & vbCrLf & "                                "))
            dropDownGeneralSettings = __BuildControlDropDownListGeneralSettingsTemplate()
            parser.AddParsedSubObject(dropDownGeneralSettings)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                        </tr>" & vbCrLf & "                        "))
            rowGameCommandLine = __BuildControlTRGameCommandLineTemplate()
            parser.AddParsedSubObject(rowGameCommandLine)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        <tr>" & vbCrLf & "                            <td class=""FieldName"">" & vbCrLf & "                                "))
            labelSteam = __BuildControlLabelSteamTemplate()
            parser.AddParsedSubObject(labelSteam)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                            <td class=""FieldValue"">" & vbCrLf & "                                "))
            dropDownSteam = __BuildControlDropDownListSteamTemplate()
            parser.AddParsedSubObject(dropDownSteam)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                        </tr>" & vbCrLf & "                        <tr>" & vbCrLf & "                            <td class=""FieldName"">" & vbCrLf & "                                "))
            labelPunkbuster = __BuildControlLabelPunkbusterTemplate()
            parser.AddParsedSubObject(labelPunkbuster)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                            <td class=""FieldValue"">" & vbCrLf & "                                "))
            dropDownPunkbuster = __BuildControlDropDownListPunkbusterTemplate()
            parser.AddParsedSubObject(dropDownPunkbuster)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                        </tr>" & vbCrLf & "                        <tr>" & vbCrLf & "                            <td class=""FieldName"">" & vbCrLf & "                                "))
            labelFileManager = __BuildControlLabelFileManager()
            parser.AddParsedSubObject(labelFileManager)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                            <td class=""FieldValue"">" & vbCrLf & "                                "))
            dropDownFileManager = __BuildControlDropDownListFileManagerTemplate()
            parser.AddParsedSubObject(dropDownFileManager)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                        </tr>" & vbCrLf & "                        "))
            rowTextConsole = __BuildControlTRTextConsoleTemplate()
            parser.AddParsedSubObject(rowTextConsole)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        "))
            rowWebConsole = __BuildControlTRWebConsoleTemplate()
            parser.AddParsedSubObject(rowWebConsole)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        <tr>" & vbCrLf & "                            <td class=""FieldName"">" & vbCrLf & "                                "))
            labelFeaturePermissions = __BuildControlLabelFeaturePermissionsTemplate()
            parser.AddParsedSubObject(labelFeaturePermissions)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                            <td class=""FieldValue"">" & vbCrLf & "                                "))
            dropDownFeaturePermissions = __BuildControlDropDownListFeaturePermissionsTemplate()
            parser.AddParsedSubObject(dropDownFeaturePermissions)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                        </tr>" & vbCrLf & "                        "))
            rowIdentity = __BuildControlTRIdentityTemplate()
            parser.AddParsedSubObject(rowIdentity)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        "))
            rowFastDownload = __BuildControlTRFastDownloadTemplate()
            parser.AddParsedSubObject(rowFastDownload)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        "))
            rowFileSystemPermissions = __BuildControlTRFileSystemPermissionsTemplate()
            parser.AddParsedSubObject(rowFileSystemPermissions)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        "))
            rowQueryMonitoring = __BuildControlTRQueryMonitoring()
            parser.AddParsedSubObject(rowQueryMonitoring)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        "))
            rowCustomVariables = __BuildControlTRCustomVariablesConfigFilesTemplate()
            parser.AddParsedSubObject(rowCustomVariables)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        "))
            rowScripts = __BuildControlTRScriptsTemplate()
            parser.AddParsedSubObject(rowScripts)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        "))
            rowMods = __BuildControlTRModsTemplate()
            parser.AddParsedSubObject(rowMods)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        "))
            rowMapPacks = __BuildControlTRMapPacksTemplate()
            parser.AddParsedSubObject(rowMapPacks)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        "))
            rowUpdates = __BuildControlTRUpdatesTemplate()
            parser.AddParsedSubObject(rowUpdates)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        "))
            rowKeys = __BuildControlTRKeysTemplate()
            parser.AddParsedSubObject(rowKeys)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        "))
            rowMail = __BuildControlTRMailTemplate()
            parser.AddParsedSubObject(rowMail)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        "))
            rowBukGet = __BuildControlTRBukGet()
            parser.AddParsedSubObject(rowBukGet)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        "))
            rowGameTracker = __BuildControlTRGameTrackerDotCom()
            parser.AddParsedSubObject(rowGameTracker)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        "))
            rowLinks = __BuildControlTRLinksTemplate()
            parser.AddParsedSubObject(rowLinks)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        <tr>" & vbCrLf & "                            <td class=""TCAdmin_VerticalSpacer"" colspan=""2"">" & vbCrLf & "                            </td>" & vbCrLf & "                        </tr>" & vbCrLf & "                    </table>" & vbCrLf & "                "))
            Return panel
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlPageViewTemplates() As RadPageView
            Dim pageView As New RadPageView()
            PageViewTemplates = pageView
            pageView.SkinID = "RadPageView"
            pageView.ApplyStyleSheetSkin(Me.Page)
            pageView.ID = "PageViewTemplates"
            Dim panel As Global.TCAdmin.SDK.Web.UI.Panel
            Dim parser As IParserAccessor = pageView
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                "))
            panel = __BuildControlPanelTemplates()
            parser.AddParsedSubObject(panel)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
            Return pageView
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlRadMultiPageGameDetails() As RadMultiPage
            Dim multiPage As New RadMultiPage()
            RadMultiPageGameDetails = multiPage
            multiPage.SkinID = "RadMultiPage"
            multiPage.ApplyStyleSheetSkin(Me.Page)
            multiPage.ID = "RadMultiPageGameDetails"
            multiPage.SelectedIndex = 1
            Dim viewServiceInformation, viewFeaturePermissions, viewIdentity, viewTextConsole, viewWebConsole, viewMailTemplates, viewFastDownload, viewTemplates, viewGameInformation, viewFilesAndDirectories, viewGamePorts, viewGeneralSettings, viewCmdLines, viewSteamSettings, viewPunkbusterSettings, viewFileManager As RadPageView
            Dim parser As IParserAccessor = multiPage
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
            viewServiceInformation = __BuildControlPageViewServiceInformation()
            parser.AddParsedSubObject(viewServiceInformation)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
            viewGameInformation = __BuildControlPageViewGameInformation()
            parser.AddParsedSubObject(viewGameInformation)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
            viewFilesAndDirectories = __BuildControlPageViewFilesAndDirectories()
            parser.AddParsedSubObject(viewFilesAndDirectories)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
            viewGamePorts = __BuildControlPageViewGamePorts()
            parser.AddParsedSubObject(viewGamePorts)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
            viewGeneralSettings = __BuildControlPageViewGeneralSettings()
            parser.AddParsedSubObject(viewGeneralSettings)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
            viewCmdLines = __BuildControlPageViewCmdLines()
            parser.AddParsedSubObject(viewCmdLines)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
            viewSteamSettings = __BuildControlPageViewSteamSettings()
            parser.AddParsedSubObject(viewSteamSettings)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
            viewPunkbusterSettings = __BuildControlPageViewPunkbusterSettings()
            parser.AddParsedSubObject(viewPunkbusterSettings)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
            viewFileManager = __BuildControlPageViewFileManager()
            parser.AddParsedSubObject(viewFileManager)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
            viewFeaturePermissions = __BuildControlPageViewFeaturePermissions()
            parser.AddParsedSubObject(viewFeaturePermissions)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
            viewIdentity = __BuildControlPageViewIdentity()
            parser.AddParsedSubObject(viewIdentity)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
            viewTextConsole = __BuildControlPageViewTextConsole()
            parser.AddParsedSubObject(viewTextConsole)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
            viewWebConsole = __BuildControlPageViewWebConsole()
            parser.AddParsedSubObject(viewWebConsole)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
            viewMailTemplates = __BuildControlPageViewMailTemplates()
            parser.AddParsedSubObject(viewMailTemplates)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
            viewFastDownload = __BuildControlPageViewFastDownload()
            parser.AddParsedSubObject(viewFastDownload)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
            viewTemplates = __BuildControlPageViewTemplates()
            parser.AddParsedSubObject(viewTemplates)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            Return multiPage
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlPanelContainer() As Global.TCAdmin.SDK.Web.UI.Panel
            Dim panel As New Global.TCAdmin.SDK.Web.UI.Panel()
            PanelContainer = panel
            panel.SkinID = "Panel"
            panel.ApplyStyleSheetSkin(Me.Page)
            panel.ID = "PanelContainer"
            panel.IsHeaderContainer = True
            Dim tabStrip As RadTabStrip
            Dim toolBar As interface_base_usercontrols_tabtoolbar_ascx
            Dim multiPage As RadMultiPage
            Dim parser As IParserAccessor = panel
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    <div>" & vbCrLf & "        "))
            tabStrip = __BuildControlRadTabStripGameDetails()
            parser.AddParsedSubObject(tabStrip)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            toolBar = __BuildControlTabToolBar1()
            parser.AddParsedSubObject(toolBar)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    </div>" & vbCrLf & "    "))
            multiPage = __BuildControlRadMultiPageGameDetails()
            parser.AddParsedSubObject(multiPage)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf))
            Return panel
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControlTree(ByVal __ctrl As interface_gamehosting_usercontrols_gamedetails_ascx)
            Dim scriptBlock As RadScriptBlock = __BuildControlRadScriptBlock1()
            Dim panel As Global.TCAdmin.SDK.Web.UI.Panel
            Dim parser As IParserAccessor = __ctrl
            parser.AddParsedSubObject(scriptBlock)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf))
            panel = __BuildControlPanelContainer()
            parser.AddParsedSubObject(panel)
        End Sub

        <DebuggerNonUserCode()>
        Protected Overrides Sub FrameworkInitialize()
            MyBase.FrameworkInitialize()
            Me.SetStringResourcePointer(__stringResource, 0)
            __BuildControlTree(Me)
        End Sub
    End Class
End Namespace
