Option Strict On
Option Explicit On


Namespace ASP
Partial Public Class interface_gamehosting_usercontrols_teamspeakserverbrowser_ascx
    Inherits Global.Web.GameHosting.TeamSpeakServerBrowser1

    '''<summary>
    '''__BuildControlPlaceHolderGlobal control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlPlaceHolderGlobal() As Global.TCAdmin.SDK.Web.UI.PlaceHolder
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.PlaceHolder
        __ctrl = New Global.TCAdmin.SDK.Web.UI.PlaceHolder()
        Me.PlaceHolderGlobal = __ctrl
        __ctrl.ID = "PlaceHolderGlobal"
        __ctrl.Visible = false
        Dim __parser As System.Web.UI.IParserAccessor = __ctrl

        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(1176, 407, True))

        Dim __ctrl1 As Global.TCAdmin.SDK.Web.UI.Label
        __ctrl1 = Me.__BuildControlLabelGlobalUptime()
        __parser.AddParsedSubObject(__ctrl1)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(""&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                </td>"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                <td class="&Global.Microsoft.VisualBasic.ChrW(34)&"FieldValue"&Global.Microsoft.VisualBasic.ChrW(34)&">"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                    "))

        Dim __ctrl15 As Global.TCAdmin.SDK.Web.UI.Label
        __ctrl15 = Me.__BuildControlLabelGlobalUptimeDisplay()
        __parser.AddParsedSubObject(__ctrl15)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(""&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                </td>"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                            </tr>"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                            <tr>"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                <td class="&Global.Microsoft.VisualBasic.ChrW(34)&"FieldName"&Global.Microsoft.VisualBasic.ChrW(34)&">"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                    "))

        Dim __ctrl36 As Global.TCAdmin.SDK.Web.UI.Label
        __ctrl36 = Me.__BuildControlLabelGlobalVersion()
        __parser.AddParsedSubObject(__ctrl36)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(""&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                </td>"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                <td class="&Global.Microsoft.VisualBasic.ChrW(34)&"FieldValue"&Global.Microsoft.VisualBasic.ChrW(34)&">"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                    "))

        Dim __ctrl57 As Global.TCAdmin.SDK.Web.UI.Label
        __ctrl57 = Me.__BuildControlLabelGlobalVersionDisplay()
        __parser.AddParsedSubObject(__ctrl57)

        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(1583, 391, True))

        Dim __ctrl78 As Global.TCAdmin.SDK.Web.UI.Label
        __ctrl78 = Me.__BuildControlLabelGlobalTotalServices()
        __parser.AddParsedSubObject(__ctrl78)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(""&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                </td>"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                <td class="&Global.Microsoft.VisualBasic.ChrW(34)&"FieldValue"&Global.Microsoft.VisualBasic.ChrW(34)&">"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                    "))

        Dim __ctrl99 As Global.TCAdmin.SDK.Web.UI.Label
        __ctrl99 = Me.__BuildControlLabelGlobalTotalServicesDisplay()
        __parser.AddParsedSubObject(__ctrl99)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(""&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                </td>"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                            </tr>"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                            <tr>"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                <td class="&Global.Microsoft.VisualBasic.ChrW(34)&"FieldName"&Global.Microsoft.VisualBasic.ChrW(34)&">"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                    "))

        Dim __ctrl100 As Global.TCAdmin.SDK.Web.UI.Label
        __ctrl100 = Me.__BuildControlLabelGlobalTotalChannels()
        __parser.AddParsedSubObject(__ctrl100)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(""&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                </td>"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                <td class="&Global.Microsoft.VisualBasic.ChrW(34)&"FieldValue"&Global.Microsoft.VisualBasic.ChrW(34)&">"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                    "))

        Dim __ctrl119 As Global.TCAdmin.SDK.Web.UI.Label
        __ctrl119 = Me.__BuildControlLabelGlobalTotalChannelsDisplay()
        __parser.AddParsedSubObject(__ctrl119)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(""&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                </td>"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                            </tr>"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                            <tr>"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                <td class="&Global.Microsoft.VisualBasic.ChrW(34)&"FieldName"&Global.Microsoft.VisualBasic.ChrW(34)&">"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                    "))

        Dim __ctrl120 As Global.TCAdmin.SDK.Web.UI.Label
        __ctrl120 = Me.__BuildControlLabelGlobalTotalUsersOnline()
        __parser.AddParsedSubObject(__ctrl120)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(""&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                </td>"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                <td class="&Global.Microsoft.VisualBasic.ChrW(34)&"FieldValue"&Global.Microsoft.VisualBasic.ChrW(34)&">"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                    "))

        Dim __ctrl1212 As Global.TCAdmin.SDK.Web.UI.Label
        __ctrl1212 = Me.__BuildControlLabelGlobalTotalUsersOnlineDisplay()
        __parser.AddParsedSubObject(__ctrl1212)

        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(1974, 391, True))

        Dim __ctrl1213 As Global.TCAdmin.SDK.Web.UI.Label
        __ctrl1213 = Me.__BuildControlLabelGlobalPacketsSent()
        __parser.AddParsedSubObject(__ctrl1213)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(""&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                </td>"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                <td class="&Global.Microsoft.VisualBasic.ChrW(34)&"FieldValue"&Global.Microsoft.VisualBasic.ChrW(34)&">"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                    "))

        Dim __ctrl1234 As Global.TCAdmin.SDK.Web.UI.Label
        __ctrl1234 = Me.__BuildControlLabelGlobalPacketsSentDisplay()
        __parser.AddParsedSubObject(__ctrl1234)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(""&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                </td>"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                            </tr>"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                            <tr>"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                <td class="&Global.Microsoft.VisualBasic.ChrW(34)&"FieldName"&Global.Microsoft.VisualBasic.ChrW(34)&">"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                    "))

        Dim __ctrl1235 As Global.TCAdmin.SDK.Web.UI.Label
        __ctrl1235 = Me.__BuildControlLabelGlobalBytesSent()
        __parser.AddParsedSubObject(__ctrl1235)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(""&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                </td>"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                <td class="&Global.Microsoft.VisualBasic.ChrW(34)&"FieldValue"&Global.Microsoft.VisualBasic.ChrW(34)&">"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                    "))

        Dim __ctrl1256 As Global.TCAdmin.SDK.Web.UI.Label
        __ctrl1256 = Me.__BuildControlLabelGlobalBytesSentDisplay()
        __parser.AddParsedSubObject(__ctrl1256)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(""&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                </td>"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                            </tr>"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                            <tr>"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                <td class="&Global.Microsoft.VisualBasic.ChrW(34)&"FieldName"&Global.Microsoft.VisualBasic.ChrW(34)&">"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                    "))

        Dim __ctrl1278 As Global.TCAdmin.SDK.Web.UI.Label
        __ctrl1278 = Me.__BuildControlLabelGlobalPacketsReceived()
        __parser.AddParsedSubObject(__ctrl1278)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(""&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                </td>"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                <td class="&Global.Microsoft.VisualBasic.ChrW(34)&"FieldValue"&Global.Microsoft.VisualBasic.ChrW(34)&">"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                    "))

        Dim __ctrl1299 As Global.TCAdmin.SDK.Web.UI.Label
        __ctrl1299 = Me.__BuildControlLabelGlobalPacketsReceivedDisplay()
        __parser.AddParsedSubObject(__ctrl1299)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(""&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                </td>"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                            </tr>"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                            <tr>"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                <td class="&Global.Microsoft.VisualBasic.ChrW(34)&"FieldName"&Global.Microsoft.VisualBasic.ChrW(34)&">"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                    "))

        Dim __ctrl1300 As Global.TCAdmin.SDK.Web.UI.Label
        __ctrl1300 = Me.__BuildControlLabelGlobalBytesReceived()
        __parser.AddParsedSubObject(__ctrl1300)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(""&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                </td>"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                <td class="&Global.Microsoft.VisualBasic.ChrW(34)&"FieldValue"&Global.Microsoft.VisualBasic.ChrW(34)&">"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                    "))

        Dim __ctrl1321 As Global.TCAdmin.SDK.Web.UI.Label
        __ctrl1321 = Me.__BuildControlLabelGlobalBytesReceivedDisplay()
        __parser.AddParsedSubObject(__ctrl1321)

        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(2365, 391, True))

        Dim __ctrl1342 As Global.TCAdmin.SDK.Web.UI.Label
        __ctrl1342 = Me.__BuildControlLabelGlobalBwidthInLastSec()
        __parser.AddParsedSubObject(__ctrl1342)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(""&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                </td>"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                <td class="&Global.Microsoft.VisualBasic.ChrW(34)&"FieldValue"&Global.Microsoft.VisualBasic.ChrW(34)&">"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                    "))

        Dim __ctrl1363 As Global.TCAdmin.SDK.Web.UI.Label
        __ctrl1363 = Me.__BuildControlLabelGlobalBwidthInLastSecDisplay()
        __parser.AddParsedSubObject(__ctrl1363)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(""&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                </td>"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                            </tr>"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                            <tr>"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                <td class="&Global.Microsoft.VisualBasic.ChrW(34)&"FieldName"&Global.Microsoft.VisualBasic.ChrW(34)&">"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                    "))

        Dim __ctrl1384 As Global.TCAdmin.SDK.Web.UI.Label
        __ctrl1384 = Me.__BuildControlLabelGlobalBwidthOutLastSec()
        __parser.AddParsedSubObject(__ctrl1384)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(""&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                </td>"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                <td class="&Global.Microsoft.VisualBasic.ChrW(34)&"FieldValue"&Global.Microsoft.VisualBasic.ChrW(34)&">"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                    "))

        Dim __ctrl1405 As Global.TCAdmin.SDK.Web.UI.Label
        __ctrl1405 = Me.__BuildControlLabelGlobalBwidthOutLastSecDisplay()
        __parser.AddParsedSubObject(__ctrl1405)

        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(2756, 391, True))

        Dim __ctrl1406 As Global.TCAdmin.SDK.Web.UI.Label
        __ctrl1406 = Me.__BuildControlLabelGlobalBwidthInLastMin()
        __parser.AddParsedSubObject(__ctrl1406)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(""&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                </td>"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                <td class="&Global.Microsoft.VisualBasic.ChrW(34)&"FieldValue"&Global.Microsoft.VisualBasic.ChrW(34)&">"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                    "))

        Dim __ctrl1427 As Global.TCAdmin.SDK.Web.UI.Label
        __ctrl1427 = Me.__BuildControlLabelGlobalBwidthInLastMinDisplay()
        __parser.AddParsedSubObject(__ctrl1427)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(""&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                </td>"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                            </tr>"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                            <tr>"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                <td class="&Global.Microsoft.VisualBasic.ChrW(34)&"FieldName"&Global.Microsoft.VisualBasic.ChrW(34)&">"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                    "))

        Dim __ctrl1448 As Global.TCAdmin.SDK.Web.UI.Label
        __ctrl1448 = Me.__BuildControlLabelGlobalBwidthOutLastMin()
        __parser.AddParsedSubObject(__ctrl1448)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(""&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                </td>"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                <td class="&Global.Microsoft.VisualBasic.ChrW(34)&"FieldValue"&Global.Microsoft.VisualBasic.ChrW(34)&">"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                    "))

        Dim __ctrl1469 As Global.TCAdmin.SDK.Web.UI.Label
        __ctrl1469 = Me.__BuildControlLabelGlobalBwidthOutLastMinDisplay()
        __parser.AddParsedSubObject(__ctrl1469)

        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(3147, 293, True))

        Dim __ctrl150 As Global.TCAdmin.SDK.Web.UI.PlaceHolder
        __ctrl150 = Me.__BuildControlPlaceHolderGlobalTS2Info()
        __parser.AddParsedSubObject(__ctrl150)

        Dim __ctrl160 As Global.TCAdmin.SDK.Web.UI.PlaceHolder
        __ctrl160 = Me.__BuildControlPlaceHolderGlobalTS3Info()
        __parser.AddParsedSubObject(__ctrl160)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(""&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                        </table>"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                    "))
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlLabelServiceOwner control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLabelServiceOwner() As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Label
        __ctrl = New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelServiceOwner = __ctrl
        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelServiceOwner"
        __ctrl.EnableViewState = false
        __ctrl.Text = "Owner:"
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control284() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        __ctrl.Attributes("class") = "FieldName"
        Dim __ctrl1 As Global.TCAdmin.SDK.Web.UI.Label

        Dim __parser As System.Web.UI.IParserAccessor = __ctrl

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(""&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                    "))

        __ctrl1 = Me.__BuildControlLabelServiceOwner()
        __parser.AddParsedSubObject(__ctrl1)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                "))
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlUsersOwner control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlUsersOwner() As Global.ASP.interface_base_usercontrols_objectselection_users_ascx
        Dim __ctrl As Global.ASP.interface_base_usercontrols_objectselection_users_ascx
        __ctrl = New Global.ASP.interface_base_usercontrols_objectselection_users_ascx()
        Me.UsersOwner = CType(__ctrl,Global.Web.Base.Users2)
        __ctrl.InitializeAsUserControl(Me.Page)
        __ctrl.ID = "UsersOwner"
        CType(__ctrl,Global.Web.Base.Users2).AutoDataBind = false
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlLinkButtonApplyOwner control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLinkButtonApplyOwner() As Global.TCAdmin.SDK.Web.UI.LinkButton
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.LinkButton
        __ctrl = New Global.TCAdmin.SDK.Web.UI.LinkButton()
        Me.LinkButtonApplyOwner = __ctrl
        __ctrl.SkinID = "LinkButton"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LinkButtonApplyOwner"
        __ctrl.Text = "[ Apply ]"
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control285() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        __ctrl.Attributes("class") = "FieldValue NoWrap"
        Dim __ctrl1 As Global.ASP.interface_base_usercontrols_objectselection_users_ascx

        Dim __parser As System.Web.UI.IParserAccessor = __ctrl

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(""&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                    "))

        __ctrl1 = Me.__BuildControlUsersOwner()
        __parser.AddParsedSubObject(__ctrl1)

        Dim __ctrl2 As Global.TCAdmin.SDK.Web.UI.LinkButton
        __ctrl2 = Me.__BuildControlLinkButtonApplyOwner()
        __parser.AddParsedSubObject(__ctrl2)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                "))
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control283(ByVal __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCellCollection)

        Dim __ctrl1 As Global.System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl1 = Me.__BuildControl__control284()
        __ctrl.Add(__ctrl1)

        Dim __ctrl2 As Global.System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl2 = Me.__BuildControl__control285()
        __ctrl.Add(__ctrl2)
    End Sub

    '''<summary>
    '''__BuildControlTRServiceOwner control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlTRServiceOwner() As Global.System.Web.UI.HtmlControls.HtmlTableRow
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableRow
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableRow()
        Me.TRServiceOwner = __ctrl
        __ctrl.ID = "TRServiceOwner"
        Me.__BuildControl__control283(__ctrl.Cells)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlLabelVirtualServerId control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLabelVirtualServerId() As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Label
        __ctrl = New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelVirtualServerId = __ctrl
        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelVirtualServerId"
        __ctrl.EnableViewState = false
        __ctrl.Text = "Server Id:"
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlLabelVirtualServerIdDisplay control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLabelVirtualServerIdDisplay() As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Label
        __ctrl = New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelVirtualServerIdDisplay = __ctrl
        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelVirtualServerIdDisplay"
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlLabelServiceStatus control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLabelServiceStatus() As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Label
        __ctrl = New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelServiceStatus = __ctrl
        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelServiceStatus"
        __ctrl.EnableViewState = false
        __ctrl.Text = "Status:"
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlLabelServiceStatusDisplay control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLabelServiceStatusDisplay() As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Label
        __ctrl = New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelServiceStatusDisplay = __ctrl
        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelServiceStatusDisplay"
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlImageStart control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlImageStart() As Global.TCAdmin.SDK.Web.UI.Image
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Image
        __ctrl = New Global.TCAdmin.SDK.Web.UI.Image()
        Me.ImageStart = __ctrl
        __ctrl.SkinID = "ImageStart"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "ImageStart"
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlLabelStart control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLabelStart() As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Label
        __ctrl = New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelStart = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelStart"
        __ctrl.Text = "Start"
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlLinkButtonStart control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLinkButtonStart() As Global.TCAdmin.SDK.Web.UI.LinkButton
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.LinkButton
        __ctrl = New Global.TCAdmin.SDK.Web.UI.LinkButton()
        Me.LinkButtonStart = __ctrl
        __ctrl.SkinID = "LinkButton"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LinkButtonStart"
        __ctrl.CommandName = "Start"
        __ctrl.DisableOnSubmit = false
        Dim __ctrl1 As Global.TCAdmin.SDK.Web.UI.Image
        Dim __ctrl2 As Global.TCAdmin.SDK.Web.UI.Label

        Dim __parser As System.Web.UI.IParserAccessor = __ctrl

        __ctrl1 = Me.__BuildControlImageStart()
        __parser.AddParsedSubObject(__ctrl1)

        __ctrl2 = Me.__BuildControlLabelStart()
        __parser.AddParsedSubObject(__ctrl2)
        RemoveHandler __ctrl.Click, AddressOf Me.LinkButtonClick
        AddHandler __ctrl.Click, AddressOf Me.LinkButtonClick
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlImage1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlImage1() As Global.TCAdmin.SDK.Web.UI.Image
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Image
        __ctrl = New Global.TCAdmin.SDK.Web.UI.Image()
        Me.Image1 = __ctrl
        __ctrl.SkinID = "ImageRestart"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "Image1"
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlLabelRestart control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLabelRestart() As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Label
        __ctrl = New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelRestart = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelRestart"
        __ctrl.Text = "Restart"
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlLinkButtonRestart control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLinkButtonRestart() As Global.TCAdmin.SDK.Web.UI.LinkButton
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.LinkButton
        __ctrl = New Global.TCAdmin.SDK.Web.UI.LinkButton()
        Me.LinkButtonRestart = __ctrl
        __ctrl.SkinID = "LinkButton"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LinkButtonRestart"
        __ctrl.CommandName = "Restart"
        __ctrl.DisableOnSubmit = false
        Dim __ctrl1 As Global.TCAdmin.SDK.Web.UI.Image
        Dim __ctrl2 As Global.TCAdmin.SDK.Web.UI.Label

        Dim __parser As System.Web.UI.IParserAccessor = __ctrl

        __ctrl1 = Me.__BuildControlImage1()
        __parser.AddParsedSubObject(__ctrl1)

        __ctrl2 = Me.__BuildControlLabelRestart()
        __parser.AddParsedSubObject(__ctrl2)
        RemoveHandler __ctrl.Click, AddressOf Me.LinkButtonClick
        AddHandler __ctrl.Click, AddressOf Me.LinkButtonClick
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlImage2 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlImage2() As Global.TCAdmin.SDK.Web.UI.Image
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Image
        __ctrl = New Global.TCAdmin.SDK.Web.UI.Image()
        Me.Image2 = __ctrl
        __ctrl.SkinID = "ImageStop"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "Image2"
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlLabelStop control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLabelStop() As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Label
        __ctrl = New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelStop = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelStop"
        __ctrl.Text = "Stop"
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlLinkButtonStop control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLinkButtonStop() As Global.TCAdmin.SDK.Web.UI.LinkButton
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.LinkButton
        __ctrl = New Global.TCAdmin.SDK.Web.UI.LinkButton()
        Me.LinkButtonStop = __ctrl
        __ctrl.SkinID = "LinkButton"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LinkButtonStop"
        __ctrl.CommandName = "Stop"
        __ctrl.DisableOnSubmit = false
        Dim __ctrl1 As Global.TCAdmin.SDK.Web.UI.Image
        Dim __ctrl2 As Global.TCAdmin.SDK.Web.UI.Label

        Dim __parser As System.Web.UI.IParserAccessor = __ctrl

        __ctrl1 = Me.__BuildControlImage2()
        __parser.AddParsedSubObject(__ctrl1)

        __ctrl2 = Me.__BuildControlLabelStop()
        __parser.AddParsedSubObject(__ctrl2)
        RemoveHandler __ctrl.Click, AddressOf Me.LinkButtonClick
        AddHandler __ctrl.Click, AddressOf Me.LinkButtonClick
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlLabelServiceUptime control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLabelServiceUptime() As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Label
        __ctrl = New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelServiceUptime = __ctrl
        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelServiceUptime"
        __ctrl.EnableViewState = false
        __ctrl.Text = "Uptime:"
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlLabelServiceUptimeDisplay control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLabelServiceUptimeDisplay() As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Label
        __ctrl = New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelServiceUptimeDisplay = __ctrl
        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelServiceUptimeDisplay"
        __ctrl.EnableViewState = false
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlLabelServiceTotalUsersOnline control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLabelServiceTotalUsersOnline() As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Label
        __ctrl = New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelServiceTotalUsersOnline = __ctrl
        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelServiceTotalUsersOnline"
        __ctrl.EnableViewState = false
        __ctrl.Text = "Total Users Online:"
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlLabelServiceTotalUsersOnlineDisplay control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLabelServiceTotalUsersOnlineDisplay() As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Label
        __ctrl = New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelServiceTotalUsersOnlineDisplay = __ctrl
        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelServiceTotalUsersOnlineDisplay"
        __ctrl.EnableViewState = false
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlLabelServicePacketsSent control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLabelServicePacketsSent() As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Label
        __ctrl = New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelServicePacketsSent = __ctrl
        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelServicePacketsSent"
        __ctrl.EnableViewState = false
        __ctrl.Text = "Packets Sent:"
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlLabelServicePacketsSentDisplay control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLabelServicePacketsSentDisplay() As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Label
        __ctrl = New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelServicePacketsSentDisplay = __ctrl
        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelServicePacketsSentDisplay"
        __ctrl.EnableViewState = false
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlLabelServiceBytesSent control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLabelServiceBytesSent() As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Label
        __ctrl = New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelServiceBytesSent = __ctrl
        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelServiceBytesSent"
        __ctrl.EnableViewState = false
        __ctrl.Text = "Bytes Sent:"
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlLabelServiceBytesSentDisplay control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLabelServiceBytesSentDisplay() As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Label
        __ctrl = New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelServiceBytesSentDisplay = __ctrl
        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelServiceBytesSentDisplay"
        __ctrl.EnableViewState = false
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlLabelServicePacketsReceived control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLabelServicePacketsReceived() As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Label
        __ctrl = New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelServicePacketsReceived = __ctrl
        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelServicePacketsReceived"
        __ctrl.EnableViewState = false
        __ctrl.Text = "Packets Received:"
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlLabelServicePacketsReceivedDisplay control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLabelServicePacketsReceivedDisplay() As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Label
        __ctrl = New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelServicePacketsReceivedDisplay = __ctrl
        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelServicePacketsReceivedDisplay"
        __ctrl.EnableViewState = false
        Return __ctrl
    End Function

End Class
End Namespace
