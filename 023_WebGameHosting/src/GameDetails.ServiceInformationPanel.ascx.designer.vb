Option Strict Off
Option Explicit On

Imports Web.GameHosting
Namespace Global.ASP
    Partial Public Class interface_gamehosting_usercontrols_gamedetails_ascx
        Inherits Global.Web.GameHosting.GameDetails

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRecordInformation2() As interface_base_usercontrols_recordinformation_ascx
            Dim ctrl As interface_base_usercontrols_recordinformation_ascx = New interface_base_usercontrols_recordinformation_ascx()
            RecordInformation2 = ctrl
            ctrl.InitializeAsUserControl(Me.Page)
            ctrl.ID = "RecordInformation2"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlPanelServiceContainer() As TCAdmin.SDK.Web.UI.Panel
            Dim ctrl As TCAdmin.SDK.Web.UI.Panel = New TCAdmin.SDK.Web.UI.Panel()
            PanelServiceContainer = ctrl
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "PanelServiceContainer"
            Dim ctlLabelServer, ctlLabelRootDir As TCAdmin.SDK.Web.UI.Label
            Dim ctlTextBoxRootDir As TCAdmin.SDK.Web.UI.TextBox
            Dim ctlLabelStartup As TCAdmin.SDK.Web.UI.Label
            Dim ctlDropDownListStartup As TCAdmin.SDK.Web.UI.DropDownList
            Dim ctlTRServicePriority, ctlTRServiceAffinity As System.Web.UI.HtmlControls.HtmlTableRow
            Dim ctlLabelSlots As TCAdmin.SDK.Web.UI.Label
            Dim ctlNumericTextBoxSlots As TCAdmin.SDK.Web.UI.NumericTextBox
            Dim ctlRadioButtonPublic, ctlRadioButtonPrivate As TCAdmin.SDK.Web.UI.RadioButton
            Dim ctlServers1 As interface_base_usercontrols_objectselection_servers_ascx
            Dim ctlCheckBoxBranded As TCAdmin.SDK.Web.UI.CheckBox
            Dim ctlLabelServiceIP As TCAdmin.SDK.Web.UI.Label
            Dim ctlDropDownListServerIps As TCAdmin.SDK.Web.UI.DropDownList
            Dim ctlLabelServiceGamePort As TCAdmin.SDK.Web.UI.Label
            Dim ctlNumericTextBoxServiceGamePort As TCAdmin.SDK.Web.UI.NumericTextBox
            Dim ctlLinkButtonCheckGamePort As TCAdmin.SDK.Web.UI.LinkButton
            Dim ctlLabelServiceQueryPort As TCAdmin.SDK.Web.UI.Label
            Dim ctlNumericTextBoxServiceQueryPort As TCAdmin.SDK.Web.UI.NumericTextBox
            Dim ctlLinkButtonCheckQueryPort As TCAdmin.SDK.Web.UI.LinkButton
            Dim ctlLabelServiceRconPort As TCAdmin.SDK.Web.UI.Label
            Dim ctlTRServiceOwner As System.Web.UI.HtmlControls.HtmlTableRow
            Dim ctlNumericTextBoxServiceRConPort As TCAdmin.SDK.Web.UI.NumericTextBox
            Dim ctlLinkButtonCheckRConPort As TCAdmin.SDK.Web.UI.LinkButton
            Dim ctlLabelServiceCustomPort1 As TCAdmin.SDK.Web.UI.Label
            Dim ctlNumericTextBoxServiceCustomPort1 As TCAdmin.SDK.Web.UI.NumericTextBox
            Dim ctlLinkButtonCheckCustomPort1 As TCAdmin.SDK.Web.UI.LinkButton
            Dim ctlLabelServiceCustomPort2 As TCAdmin.SDK.Web.UI.Label
            Dim ctlNumericTextBoxServiceCustomPort2 As TCAdmin.SDK.Web.UI.NumericTextBox
            Dim ctlLinkButtonCheckCustomPort2 As TCAdmin.SDK.Web.UI.LinkButton
            Dim ctlLabelServiceCustomPort3 As TCAdmin.SDK.Web.UI.Label
            Dim ctlNumericTextBoxServiceCustomPort3 As TCAdmin.SDK.Web.UI.NumericTextBox
            Dim ctlLabelGame As TCAdmin.SDK.Web.UI.Label
            Dim ctlLinkButtonCheckCustomPort3 As TCAdmin.SDK.Web.UI.LinkButton
            Dim ctlLabelServiceCustomPort4 As TCAdmin.SDK.Web.UI.Label
            Dim ctlNumericTextBoxServiceCustomPort4 As TCAdmin.SDK.Web.UI.NumericTextBox
            Dim ctlLinkButtonCheckCustomPort4 As TCAdmin.SDK.Web.UI.LinkButton
            Dim ctlLabelServiceCustomPort5 As TCAdmin.SDK.Web.UI.Label
            Dim ctlNumericTextBoxServiceCustomPort5 As TCAdmin.SDK.Web.UI.NumericTextBox
            Dim ctlLinkButtonCheckCustomPort5 As TCAdmin.SDK.Web.UI.LinkButton
            Dim ctlLabelServiceCustomPort6 As TCAdmin.SDK.Web.UI.Label
            Dim ctlNumericTextBoxServiceCustomPort6 As TCAdmin.SDK.Web.UI.NumericTextBox
            Dim ctlLinkButtonCheckCustomPort6 As TCAdmin.SDK.Web.UI.LinkButton
            Dim ctlDropDownListGame As TCAdmin.SDK.Web.UI.DropDownList
            Dim ctlLabelServiceCustomPort7 As TCAdmin.SDK.Web.UI.Label
            Dim ctlNumericTextBoxServiceCustomPort7 As TCAdmin.SDK.Web.UI.NumericTextBox
            Dim ctlLinkButtonCheckCustomPort7 As TCAdmin.SDK.Web.UI.LinkButton
            Dim ctlLabelServiceCustomPort8 As TCAdmin.SDK.Web.UI.Label
            Dim ctlNumericTextBoxServiceCustomPort8 As TCAdmin.SDK.Web.UI.NumericTextBox
            Dim ctlLinkButtonCheckCustomPort8 As TCAdmin.SDK.Web.UI.LinkButton
            Dim ctlLabelServiceCustomPort9 As TCAdmin.SDK.Web.UI.Label
            Dim ctlNumericTextBoxServiceCustomPort9 As TCAdmin.SDK.Web.UI.NumericTextBox
            Dim ctlLinkButtonCheckCustomPort9 As TCAdmin.SDK.Web.UI.LinkButton
            Dim ctlLabelServiceCustomPort10, ctlLabelExecutable As TCAdmin.SDK.Web.UI.Label
            Dim ctlNumericTextBoxServiceCustomPort10 As TCAdmin.SDK.Web.UI.NumericTextBox
            Dim ctlLinkButtonCheckCustomPort10 As TCAdmin.SDK.Web.UI.LinkButton
            Dim ctlLabelGameKey As TCAdmin.SDK.Web.UI.Label
            Dim ctlDropDownListGameKey As TCAdmin.SDK.Web.UI.DropDownList
            Dim ctlHyperLinkGameKey As TCAdmin.SDK.Web.UI.HyperLink
            Dim ctlLinkButtonChangeGameKey As TCAdmin.SDK.Web.UI.LinkButton
            Dim ctlCheckBoxOverrideCommandLine As TCAdmin.SDK.Web.UI.CheckBox
            Dim ctlLabelOverrideCommandLine As TCAdmin.SDK.Web.UI.Label
            Dim ctlTextBoxOverrideCommandLine As TCAdmin.SDK.Web.UI.TextBox
            Dim ctlLinkButtonPreviewCommandLine As TCAdmin.SDK.Web.UI.LinkButton
            Dim ctlTextBoxExecutable As TCAdmin.SDK.Web.UI.TextBox
            Dim ctlPlaceHolderTemp As TCAdmin.SDK.Web.UI.PlaceHolder
            Dim ctlLabelBillingId As TCAdmin.SDK.Web.UI.Label
            Dim ctlTextBoxBillingId As TCAdmin.SDK.Web.UI.TextBox
            Dim ctlLabelBillingStatus As TCAdmin.SDK.Web.UI.Label
            Dim ctlDropDownListBillingStatus As TCAdmin.SDK.Web.UI.DropDownList
            Dim ctlRecordInformation2 As interface_base_usercontrols_recordinformation_ascx
            Dim ctlLabelWorkingDir As TCAdmin.SDK.Web.UI.Label
            Dim ctlTextBoxWorkingDir As TCAdmin.SDK.Web.UI.TextBox
            Dim parser As System.Web.UI.IParserAccessor = ctrl
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(343, 375, True))
            ctlLabelServer = __BuildControlLabelServer()
            parser.AddParsedSubObject(ctlLabelServer)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                            <td class=""FieldValue"">" & vbCrLf & "                                "))
            ctlServers1 = __BuildControlServers1()
            parser.AddParsedSubObject(ctlServers1)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                        </tr>" & vbCrLf & "                        "))
            ctlTRServiceOwner = __BuildControlTRServiceOwner()
            parser.AddParsedSubObject(ctlTRServiceOwner)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        <tr>" & vbCrLf & "                            <td class=""FieldName"">" & vbCrLf & "                                "))
            ctlLabelGame = __BuildControlLabelGame()
            parser.AddParsedSubObject(ctlLabelGame)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                            <td class=""FieldValue"">" & vbCrLf & "                                "))
            ctlDropDownListGame = __BuildControlDropDownListGame()
            parser.AddParsedSubObject(ctlDropDownListGame)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                        </tr>" & vbCrLf & "                        <tr>" & vbCrLf & "                            <td class=""FieldName"">" & vbCrLf & "                                "))
            ctlLabelExecutable = __BuildControlLabelExecutable()
            parser.AddParsedSubObject(ctlLabelExecutable)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                            <td class=""FieldValue"">" & vbCrLf & "                                "))
            ctlTextBoxExecutable = __BuildControlTextBoxExecutable()
            parser.AddParsedSubObject(ctlTextBoxExecutable)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                        </tr>" & vbCrLf & "                        <tr>" & vbCrLf & "                            <td class=""FieldName"">" & vbCrLf & "                                "))
            ctlLabelWorkingDir = __BuildControlLabelWorkingDir()
            parser.AddParsedSubObject(ctlLabelWorkingDir)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                            <td class=""FieldValue"">" & vbCrLf & "                                "))
            ctlTextBoxWorkingDir = __BuildControlTextBoxWorkingDir()
            parser.AddParsedSubObject(ctlTextBoxWorkingDir)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                        </tr>" & vbCrLf & "                        <tr>" & vbCrLf & "                            <td class=""FieldName"">" & vbCrLf & "                                "))
            ctlLabelRootDir = __BuildControlLabelRootDir()
            parser.AddParsedSubObject(ctlLabelRootDir)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                            <td class=""FieldValue"">" & vbCrLf & "                                "))
            ctlTextBoxRootDir = __BuildControlTextBoxRootDir()
            parser.AddParsedSubObject(ctlTextBoxRootDir)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                        </tr>" & vbCrLf & "                        <tr>" & vbCrLf & "                            <td class=""FieldName"">" & vbCrLf & "                                "))
            ctlLabelStartup = __BuildControlLabelStartup()
            parser.AddParsedSubObject(ctlLabelStartup)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                            <td class=""FieldValue"">" & vbCrLf & "                                "))
            ctlDropDownListStartup = __BuildControlDropDownListStartup()
            parser.AddParsedSubObject(ctlDropDownListStartup)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                        </tr>" & vbCrLf & "                        "))
            ctlTRServicePriority = __BuildControlTRServicePriority()
            parser.AddParsedSubObject(ctlTRServicePriority)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        "))
            ctlTRServiceAffinity = __BuildControlTRServiceAffinity()
            parser.AddParsedSubObject(ctlTRServiceAffinity)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        " & vbCrLf & "                        <tr>" & vbCrLf & "                            <td class=""FieldName"">" & vbCrLf & "                                "))
            ctlLabelSlots = __BuildControlLabelSlots()
            parser.AddParsedSubObject(ctlLabelSlots)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                            <td class=""FieldValue"">" & vbCrLf & "                                "))
            ctlNumericTextBoxSlots = __BuildControlNumericTextBoxSlots()
            parser.AddParsedSubObject(ctlNumericTextBoxSlots)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(718, 270, True))
            ctlRadioButtonPublic = __BuildControlRadioButtonPublic()
            parser.AddParsedSubObject(ctlRadioButtonPublic)
            ctlRadioButtonPrivate = __BuildControlRadioButtonPrivate()
            parser.AddParsedSubObject(ctlRadioButtonPrivate)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(988, 270, True))
            ctlCheckBoxBranded = __BuildControlCheckBoxBranded()
            parser.AddParsedSubObject(ctlCheckBoxBranded)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                        </tr>" & vbCrLf & "                        <tr>" & vbCrLf & "                            <td class=""FieldName"">" & vbCrLf & "                                "))
            ctlLabelServiceIP = __BuildControlLabelServiceIP()
            parser.AddParsedSubObject(ctlLabelServiceIP)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                            <td class=""FieldValue"">" & vbCrLf & "                                "))
            ctlDropDownListServerIps = __BuildControlDropDownListServerIps()
            parser.AddParsedSubObject(ctlDropDownListServerIps)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                        </tr>" & vbCrLf & "                        <tr>" & vbCrLf & "                            <td class=""FieldName"">" & vbCrLf & "                                "))
            ctlLabelServiceGamePort = __BuildControlLabelServiceGamePort()
            parser.AddParsedSubObject(ctlLabelServiceGamePort)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                            <td class=""FieldValue"">" & vbCrLf & "                                "))
            ctlNumericTextBoxServiceGamePort = __BuildControlNumericTextBoxServiceGamePort()
            parser.AddParsedSubObject(ctlNumericTextBoxServiceGamePort)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                "))
            ctlLinkButtonCheckGamePort = __BuildControlLinkButtonCheckGamePort()
            parser.AddParsedSubObject(ctlLinkButtonCheckGamePort)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                        </tr>" & vbCrLf & "                        <tr>" & vbCrLf & "                            <td class=""FieldName"">" & vbCrLf & "                                "))
            ctlLabelServiceQueryPort = __BuildControlLabelServiceQueryPort()
            parser.AddParsedSubObject(ctlLabelServiceQueryPort)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                            <td class=""FieldValue"">" & vbCrLf & "                                "))
            ctlNumericTextBoxServiceQueryPort = __BuildControlNumericTextBoxServiceQueryPort()
            parser.AddParsedSubObject(ctlNumericTextBoxServiceQueryPort)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                "))
            ctlLinkButtonCheckQueryPort = __BuildControlLinkButtonCheckQueryPort()
            parser.AddParsedSubObject(ctlLinkButtonCheckQueryPort)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                        </tr>" & vbCrLf & "                        <tr>" & vbCrLf & "                            <td class=""FieldName"">" & vbCrLf & "                                "))
            ctlLabelServiceRconPort = __BuildControlLabelServiceRconPort()
            parser.AddParsedSubObject(ctlLabelServiceRconPort)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                            <td class=""FieldValue"">" & vbCrLf & "                                "))
            ctlNumericTextBoxServiceRConPort = __BuildControlNumericTextBoxServiceRConPort()
            parser.AddParsedSubObject(ctlNumericTextBoxServiceRConPort)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                "))
            ctlLinkButtonCheckRConPort = __BuildControlLinkButtonCheckRConPort()
            parser.AddParsedSubObject(ctlLinkButtonCheckRConPort)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                        </tr>" & vbCrLf & "                        <tr>" & vbCrLf & "                            <td class=""FieldName"">" & vbCrLf & "                                "))
            ctlLabelServiceCustomPort1 = __BuildControlLabelServiceCustomPort1()
            parser.AddParsedSubObject(ctlLabelServiceCustomPort1)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                            <td class=""FieldValue"">" & vbCrLf & "                                "))
            ctlNumericTextBoxServiceCustomPort1 = __BuildControlNumericTextBoxServiceCustomPort1()
            parser.AddParsedSubObject(ctlNumericTextBoxServiceCustomPort1)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                "))
            ctlLinkButtonCheckCustomPort1 = __BuildControlLinkButtonCheckCustomPort1()
            parser.AddParsedSubObject(ctlLinkButtonCheckCustomPort1)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                        </tr>" & vbCrLf & "                        <tr>" & vbCrLf & "                            <td class=""FieldName"">" & vbCrLf & "                                "))
            ctlLabelServiceCustomPort2 = __BuildControlLabelServiceCustomPort2()
            parser.AddParsedSubObject(ctlLabelServiceCustomPort2)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                            <td class=""FieldValue"">" & vbCrLf & "                                "))
            ctlNumericTextBoxServiceCustomPort2 = __BuildControlNumericTextBoxServiceCustomPort2()
            parser.AddParsedSubObject(ctlNumericTextBoxServiceCustomPort2)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                "))
            ctlLinkButtonCheckCustomPort2 = __BuildControlLinkButtonCheckCustomPort2()
            parser.AddParsedSubObject(ctlLinkButtonCheckCustomPort2)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                        </tr>" & vbCrLf & "                        <tr>" & vbCrLf & "                            <td class=""FieldName"">" & vbCrLf & "                                "))
            ctlLabelServiceCustomPort3 = __BuildControlLabelServiceCustomPort3()
            parser.AddParsedSubObject(ctlLabelServiceCustomPort3)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                            <td class=""FieldValue"">" & vbCrLf & "                                "))
            ctlNumericTextBoxServiceCustomPort3 = __BuildControlNumericTextBoxServiceCustomPort3()
            parser.AddParsedSubObject(ctlNumericTextBoxServiceCustomPort3)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                "))
            ctlLinkButtonCheckCustomPort3 = __BuildControlLinkButtonCheckCustomPort3()
            parser.AddParsedSubObject(ctlLinkButtonCheckCustomPort3)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                        </tr>" & vbCrLf & "                        <tr>" & vbCrLf & "                            <td class=""FieldName"">" & vbCrLf & "                                "))
            ctlLabelServiceCustomPort4 = __BuildControlLabelServiceCustomPort4()
            parser.AddParsedSubObject(ctlLabelServiceCustomPort4)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                            <td class=""FieldValue"">" & vbCrLf & "                                "))
            ctlNumericTextBoxServiceCustomPort4 = __BuildControlNumericTextBoxServiceCustomPort4()
            parser.AddParsedSubObject(ctlNumericTextBoxServiceCustomPort4)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                "))
            ctlLinkButtonCheckCustomPort4 = __BuildControlLinkButtonCheckCustomPort4()
            parser.AddParsedSubObject(ctlLinkButtonCheckCustomPort4)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                        </tr>" & vbCrLf & "                        <tr>" & vbCrLf & "                            <td class=""FieldName"">" & vbCrLf & "                                "))
            ctlLabelServiceCustomPort5 = __BuildControlLabelServiceCustomPort5()
            parser.AddParsedSubObject(ctlLabelServiceCustomPort5)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                            <td class=""FieldValue"">" & vbCrLf & "                                "))
            ctlNumericTextBoxServiceCustomPort5 = __BuildControlNumericTextBoxServiceCustomPort5()
            parser.AddParsedSubObject(ctlNumericTextBoxServiceCustomPort5)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                "))
            ctlLinkButtonCheckCustomPort5 = __BuildControlLinkButtonCheckCustomPort5()
            parser.AddParsedSubObject(ctlLinkButtonCheckCustomPort5)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                        </tr>" & vbCrLf & "                        <tr>" & vbCrLf & "                            <td class=""FieldName"">" & vbCrLf & "                                "))
            ctlLabelServiceCustomPort6 = __BuildControlLabelServiceCustomPort6()
            parser.AddParsedSubObject(ctlLabelServiceCustomPort6)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                            <td class=""FieldValue"">" & vbCrLf & "                                "))
            ctlNumericTextBoxServiceCustomPort6 = __BuildControlNumericTextBoxServiceCustomPort6()
            parser.AddParsedSubObject(ctlNumericTextBoxServiceCustomPort6)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                "))
            ctlLinkButtonCheckCustomPort6 = __BuildControlLinkButtonCheckCustomPort6()
            parser.AddParsedSubObject(ctlLinkButtonCheckCustomPort6)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                        </tr>" & vbCrLf & "                        <tr>" & vbCrLf & "                            <td class=""FieldName"">" & vbCrLf & "                                "))
            ctlLabelServiceCustomPort7 = __BuildControlLabelServiceCustomPort7()
            parser.AddParsedSubObject(ctlLabelServiceCustomPort7)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                            <td class=""FieldValue"">" & vbCrLf & "                                "))
            ctlNumericTextBoxServiceCustomPort7 = __BuildControlNumericTextBoxServiceCustomPort7()
            parser.AddParsedSubObject(ctlNumericTextBoxServiceCustomPort7)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                "))
            ctlLinkButtonCheckCustomPort7 = __BuildControlLinkButtonCheckCustomPort7()
            parser.AddParsedSubObject(ctlLinkButtonCheckCustomPort7)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                        </tr>" & vbCrLf & "                        <tr>" & vbCrLf & "                            <td class=""FieldName"">" & vbCrLf & "                                "))
            ctlLabelServiceCustomPort8 = __BuildControlLabelServiceCustomPort8()
            parser.AddParsedSubObject(ctlLabelServiceCustomPort8)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                            <td class=""FieldValue"">" & vbCrLf & "                                "))
            ctlNumericTextBoxServiceCustomPort8 = __BuildControlNumericTextBoxServiceCustomPort8()
            parser.AddParsedSubObject(ctlNumericTextBoxServiceCustomPort8)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                "))
            ctlLinkButtonCheckCustomPort8 = __BuildControlLinkButtonCheckCustomPort8()
            parser.AddParsedSubObject(ctlLinkButtonCheckCustomPort8)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                        </tr>" & vbCrLf & "                        <tr>" & vbCrLf & "                            <td class=""FieldName"">" & vbCrLf & "                                "))
            ctlLabelServiceCustomPort9 = __BuildControlLabelServiceCustomPort9()
            parser.AddParsedSubObject(ctlLabelServiceCustomPort9)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                            <td class=""FieldValue"">" & vbCrLf & "                                "))
            ctlNumericTextBoxServiceCustomPort9 = __BuildControlNumericTextBoxServiceCustomPort9()
            parser.AddParsedSubObject(ctlNumericTextBoxServiceCustomPort9)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                "))
            ctlLinkButtonCheckCustomPort9 = __BuildControlLinkButtonCheckCustomPort9()
            parser.AddParsedSubObject(ctlLinkButtonCheckCustomPort9)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                        </tr>" & vbCrLf & "                        <tr>" & vbCrLf & "                            <td class=""FieldName"">" & vbCrLf & "                                "))
            ctlLabelServiceCustomPort10 = __BuildControlLabelServiceCustomPort10()
            parser.AddParsedSubObject(ctlLabelServiceCustomPort10)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                            <td class=""FieldValue"">" & vbCrLf & "                                "))
            ctlNumericTextBoxServiceCustomPort10 = __BuildControlNumericTextBoxServiceCustomPort10()
            parser.AddParsedSubObject(ctlNumericTextBoxServiceCustomPort10)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                "))
            ctlLinkButtonCheckCustomPort10 = __BuildControlLinkButtonCheckCustomPort10()
            parser.AddParsedSubObject(ctlLinkButtonCheckCustomPort10)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                        </tr>" & vbCrLf & "                        <tr>" & vbCrLf & "                            <td class=""FieldName"">" & vbCrLf & "                                "))
            ctlLabelGameKey = __BuildControlLabelGameKey()
            parser.AddParsedSubObject(ctlLabelGameKey)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                            <td class=""FieldValue"">" & vbCrLf & "                                "))
            ctlDropDownListGameKey = __BuildControlDropDownListGameKey()
            parser.AddParsedSubObject(ctlDropDownListGameKey)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                "))
            ctlHyperLinkGameKey = __BuildControlHyperLinkGameKey()
            parser.AddParsedSubObject(ctlHyperLinkGameKey)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                "))
            ctlLinkButtonChangeGameKey = __BuildControlLinkButtonChangeGameKey()
            parser.AddParsedSubObject(ctlLinkButtonChangeGameKey)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(1258, 270, True))
            ctlCheckBoxOverrideCommandLine = __BuildControlCheckBoxOverrideCommandLine()
            parser.AddParsedSubObject(ctlCheckBoxOverrideCommandLine)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                        </tr>" & vbCrLf & "                        <tr>" & vbCrLf & "                            <td class=""FieldName"">" & vbCrLf & "                                "))
            ctlLabelOverrideCommandLine = __BuildControlLabelOverrideCommandLine()
            parser.AddParsedSubObject(ctlLabelOverrideCommandLine)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                            <td class=""FieldValue"">" & vbCrLf & "                                "))
            ctlTextBoxOverrideCommandLine = __BuildControlTextBoxOverrideCommandLine()
            parser.AddParsedSubObject(ctlTextBoxOverrideCommandLine)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                "))
            ctlLinkButtonPreviewCommandLine = __BuildControlLinkButtonPreviewCommandLine()
            parser.AddParsedSubObject(ctlLinkButtonPreviewCommandLine)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                        </tr>" & vbCrLf))
            ctlPlaceHolderTemp = __BuildControlPlaceHolderTemp()
            parser.AddParsedSubObject(ctlPlaceHolderTemp)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        <tr>" & vbCrLf & "                            <td class=""FieldName"">" & vbCrLf & "                                "))
            ctlLabelBillingId = __BuildControlLabelBillingId()
            parser.AddParsedSubObject(ctlLabelBillingId)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                            <td class=""FieldValue"">" & vbCrLf & "                                "))
            ctlTextBoxBillingId = __BuildControlTextBoxBillingId()
            parser.AddParsedSubObject(ctlTextBoxBillingId)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                        </tr>" & vbCrLf & "                        <tr>" & vbCrLf & "                            <td class=""FieldName"">" & vbCrLf & "                                "))
            ctlLabelBillingStatus = __BuildControlLabelBillingStatus()
            parser.AddParsedSubObject(ctlLabelBillingStatus)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                            <td class=""FieldValue"">" & vbCrLf & "                                "))
            ctlDropDownListBillingStatus = __BuildControlDropDownListBillingStatus()
            parser.AddParsedSubObject(ctlDropDownListBillingStatus)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                        </tr>" & vbCrLf & "                        "))
            ctlRecordInformation2 = __BuildControlRecordInformation2()
            parser.AddParsedSubObject(ctlRecordInformation2)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        <tr>" & vbCrLf & "                            <td class=""TCAdmin_VerticalSpacer"" colspan=""2"">" & vbCrLf & "                            </td>" & vbCrLf & "                        </tr>" & vbCrLf & "                    </table>" & vbCrLf & "                "))
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlPageViewServiceInformation() As Telerik.Web.UI.RadPageView
            Dim ctrl As Telerik.Web.UI.RadPageView = New Telerik.Web.UI.RadPageView()
            PageViewServiceInformation = ctrl
            ctrl.SkinID = "RadPageView"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "PageViewServiceInformation"
            Dim ctlPanelServiceContainer As TCAdmin.SDK.Web.UI.Panel
            Dim parser As System.Web.UI.IParserAccessor = ctrl
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                "))
            ctlPanelServiceContainer = __BuildControlPanelServiceContainer()
            parser.AddParsedSubObject(ctlPanelServiceContainer)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                " & vbCrLf & "            "))
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLabelGameId() As TCAdmin.SDK.Web.UI.Label
            Dim ctrl As TCAdmin.SDK.Web.UI.Label = New TCAdmin.SDK.Web.UI.Label()
            LabelGameId = ctrl
            ctrl.SkinID = "Label"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "LabelGameId"
            ctrl.EnableViewState = False
            ctrl.Text = "Game Id:"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLabelGameIdDisplay() As TCAdmin.SDK.Web.UI.Label
            Dim ctrl As TCAdmin.SDK.Web.UI.Label = New TCAdmin.SDK.Web.UI.Label()
            LabelGameIdDisplay = ctrl
            ctrl.SkinID = "Label"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "LabelGameIdDisplay"
            ctrl.ToolTip = "The id used to identify the game."
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLabelV1GameId() As TCAdmin.SDK.Web.UI.Label
            Dim ctrl As TCAdmin.SDK.Web.UI.Label = New TCAdmin.SDK.Web.UI.Label()
            LabelV1GameId = ctrl
            ctrl.SkinID = "Label"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "LabelV1GameId"
            ctrl.EnableViewState = False
            ctrl.Text = "v1 Game Id:"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlTextBoxV1GameId() As TCAdmin.SDK.Web.UI.TextBox
            Dim ctrl As TCAdmin.SDK.Web.UI.TextBox = New TCAdmin.SDK.Web.UI.TextBox()
            TextBoxV1GameId = ctrl
            ctrl.SkinID = "TextBox"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "TextBoxV1GameId"
            ctrl.MaxLength = 15
            ctrl.ToolTip = "The id of this game in your v1 control panel. This is used by the v1 service import tool."
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLabelGameName() As TCAdmin.SDK.Web.UI.Label
            Dim ctrl As TCAdmin.SDK.Web.UI.Label = New TCAdmin.SDK.Web.UI.Label()
            LabelGameName = ctrl
            ctrl.SkinID = "Label"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "LabelGameName"
            ctrl.EnableViewState = False
            ctrl.Text = "Name:"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlTextBoxName() As TCAdmin.SDK.Web.UI.TextBox
            Dim ctrl As TCAdmin.SDK.Web.UI.TextBox = New TCAdmin.SDK.Web.UI.TextBox()
            TextBoxName = ctrl
            ctrl.SkinID = "TextBox"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "TextBoxName"
            ctrl.MaxLength = 100
            ctrl.ToolTip = "The name used to identify the game."
            Return ctrl
        End Function

    End Class
End Namespace
