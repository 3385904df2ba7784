Option Strict On
Option Explicit On

Imports System.Web.UI.WebControls

Namespace ASP
Partial Public Class interface_gamehosting_usercontrols_teamspeakserverbrowser_ascx
    Inherits Global.Web.GameHosting.TeamSpeakServerBrowser1

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control42(ByVal items As ListItemCollection)
        Dim item43 As ListItem = __BuildControl__control43()
        items.Add(item43)
        Dim item52, item142, item143, item144, item145, item146, item147, item148, item149, item150, item151, item53, item152, item153, item154, item155, item156, item157, item158, item159, item160, item161, item54, item162, item163, item164, item165, item166, item167, item168, item169, item170, item171, item55, item172, item173, item174, item175, item176, item177, item178, item179, item180, item181, item56, item182, item183, item184, item185, item186, item187, item188, item189, item190, item191, item57, item192, item193, item194, item195, item196, item197, item198, item199, item200, item201, item58, item202, item203, item204, item205, item206, item207, item208, item209, item210, item211, item59, item212, item213, item214, item215, item216, item217, item218, item219, item220, item221, item60, item222, item223, item224, item225, item226, item227, item228, item229, item230, item231, item61, item232, item233, item234, item235, item236, item237, item238, item239, item240, item241 As ListItem
        Dim item44 As ListItem = __BuildControl__control44()
        items.Add(item44)
        Dim item62, item242, item243, item244, item245, item246, item247, item248, item249, item250, item251, item63, item252, item253, item254, item255, item256, item257, item258, item259, item260, item261, item64, item262, item263, item264, item265, item266, item267, item268, item269, item270, item271, item65, item272, item273, item274, item275, item276, item277, item278, item279, item280, item281, item66, item282, item67, item68, item69, item70, item71 As ListItem
        Dim item45 As ListItem = __BuildControl__control45()
        items.Add(item45)
        Dim item72, item73, item74, item75, item76, item77, item78, item79, item80, item81 As ListItem
        Dim item46 As ListItem = __BuildControl__control46()
        items.Add(item46)
        Dim item82, item83, item84, item85, item86, item87, item88, item89, item90, item91 As ListItem
        Dim item47 As ListItem = __BuildControl__control47()
        items.Add(item47)
        Dim item92, item93, item94, item95, item96, item97, item98, item99, item100, item101 As ListItem
        Dim item48 As ListItem = __BuildControl__control48()
        items.Add(item48)
        Dim item102, item103, item104, item105, item106, item107, item108, item109, item110, item111 As ListItem
        Dim item49 As ListItem = __BuildControl__control49()
        items.Add(item49)
        Dim item112, item113, item114, item115, item116, item117, item118, item119, item120, item121 As ListItem
        Dim item50 As ListItem = __BuildControl__control50()
        items.Add(item50)
        Dim item122, item123, item124, item125, item126, item127, item128, item129, item130, item131 As ListItem
        Dim item51 As ListItem = __BuildControl__control51()
        items.Add(item51)
        item52 = __BuildControl__control52()
        items.Add(item52)
        item53 = __BuildControl__control53()
        items.Add(item53)
        item54 = __BuildControl__control54()
        items.Add(item54)
        item55 = __BuildControl__control55()
        items.Add(item55)
        item56 = __BuildControl__control56()
        items.Add(item56)
        item57 = __BuildControl__control57()
        items.Add(item57)
        item58 = __BuildControl__control58()
        items.Add(item58)
        item59 = __BuildControl__control59()
        items.Add(item59)
        item60 = __BuildControl__control60()
        items.Add(item60)
        item61 = __BuildControl__control61()
        items.Add(item61)
        item62 = __BuildControl__control62()
        items.Add(item62)
        item63 = __BuildControl__control63()
        items.Add(item63)
        item64 = __BuildControl__control64()
        items.Add(item64)
        item65 = __BuildControl__control65()
        items.Add(item65)
        item66 = __BuildControl__control66()
        items.Add(item66)
        item67 = __BuildControl__control67()
        items.Add(item67)
        item68 = __BuildControl__control68()
        items.Add(item68)
        item69 = __BuildControl__control69()
        items.Add(item69)
        item70 = __BuildControl__control70()
        items.Add(item70)
        item71 = __BuildControl__control71()
        items.Add(item71)
        item72 = __BuildControl__control72()
        items.Add(item72)
        item73 = __BuildControl__control73()
        items.Add(item73)
        item74 = __BuildControl__control74()
        items.Add(item74)
        item75 = __BuildControl__control75()
        items.Add(item75)
        item76 = __BuildControl__control76()
        items.Add(item76)
        item77 = __BuildControl__control77()
        items.Add(item77)
        item78 = __BuildControl__control78()
        items.Add(item78)
        item79 = __BuildControl__control79()
        items.Add(item79)
        item80 = __BuildControl__control80()
        items.Add(item80)
        item81 = __BuildControl__control81()
        items.Add(item81)
        item82 = __BuildControl__control82()
        items.Add(item82)
        item83 = __BuildControl__control83()
        items.Add(item83)
        item84 = __BuildControl__control84()
        items.Add(item84)
        item85 = __BuildControl__control85()
        items.Add(item85)
        item86 = __BuildControl__control86()
        items.Add(item86)
        item87 = __BuildControl__control87()
        items.Add(item87)
        item88 = __BuildControl__control88()
        items.Add(item88)
        item89 = __BuildControl__control89()
        items.Add(item89)
        item90 = __BuildControl__control90()
        items.Add(item90)
        item91 = __BuildControl__control91()
        items.Add(item91)
        item92 = __BuildControl__control92()
        items.Add(item92)
        item93 = __BuildControl__control93()
        items.Add(item93)
        item94 = __BuildControl__control94()
        items.Add(item94)
        item95 = __BuildControl__control95()
        items.Add(item95)
        item96 = __BuildControl__control96()
        items.Add(item96)
        item97 = __BuildControl__control97()
        items.Add(item97)
        item98 = __BuildControl__control98()
        items.Add(item98)
        item99 = __BuildControl__control99()
        items.Add(item99)
        item100 = __BuildControl__control100()
        items.Add(item100)
        item101 = __BuildControl__control101()
        items.Add(item101)
        item102 = __BuildControl__control102()
        items.Add(item102)
        item103 = __BuildControl__control103()
        items.Add(item103)
        item104 = __BuildControl__control104()
        items.Add(item104)
        item105 = __BuildControl__control105()
        items.Add(item105)
        item106 = __BuildControl__control106()
        items.Add(item106)
        item107 = __BuildControl__control107()
        items.Add(item107)
        item108 = __BuildControl__control108()
        items.Add(item108)
        item109 = __BuildControl__control109()
        items.Add(item109)
        item110 = __BuildControl__control110()
        items.Add(item110)
        item111 = __BuildControl__control111()
        items.Add(item111)
        item112 = __BuildControl__control112()
        items.Add(item112)
        item113 = __BuildControl__control113()
        items.Add(item113)
        item114 = __BuildControl__control114()
        items.Add(item114)
        item115 = __BuildControl__control115()
        items.Add(item115)
        item116 = __BuildControl__control116()
        items.Add(item116)
        item117 = __BuildControl__control117()
        items.Add(item117)
        item118 = __BuildControl__control118()
        items.Add(item118)
        item119 = __BuildControl__control119()
        items.Add(item119)
        item120 = __BuildControl__control120()
        items.Add(item120)
        item121 = __BuildControl__control121()
        items.Add(item121)
        item122 = __BuildControl__control122()
        items.Add(item122)
        item123 = __BuildControl__control123()
        items.Add(item123)
        item124 = __BuildControl__control124()
        items.Add(item124)
        item125 = __BuildControl__control125()
        items.Add(item125)
        item126 = __BuildControl__control126()
        items.Add(item126)
        item127 = __BuildControl__control127()
        items.Add(item127)
        item128 = __BuildControl__control128()
        items.Add(item128)
        item129 = __BuildControl__control129()
        items.Add(item129)
        item130 = __BuildControl__control130()
        items.Add(item130)
        item131 = __BuildControl__control131()
        items.Add(item131)
        Dim item132 As ListItem = __BuildControl__control132()
        items.Add(item132)
        Dim item133 As ListItem = __BuildControl__control133()
        items.Add(item133)
        Dim item134 As ListItem = __BuildControl__control134()
        items.Add(item134)
        Dim item135 As ListItem = __BuildControl__control135()
        items.Add(item135)
        Dim item136 As ListItem = __BuildControl__control136()
        items.Add(item136)
        Dim item137 As ListItem = __BuildControl__control137()
        items.Add(item137)
        Dim item138 As ListItem = __BuildControl__control138()
        items.Add(item138)
        Dim item139 As ListItem = __BuildControl__control139()
        items.Add(item139)
        Dim item140 As ListItem = __BuildControl__control140()
        items.Add(item140)
        Dim item141 As ListItem = __BuildControl__control141()
        items.Add(item141)
        item142 = __BuildControl__control142()
        items.Add(item142)
        item143 = __BuildControl__control143()
        items.Add(item143)
        item144 = __BuildControl__control144()
        items.Add(item144)
        item145 = __BuildControl__control145()
        items.Add(item145)
        item146 = __BuildControl__control146()
        items.Add(item146)
        item147 = __BuildControl__control147()
        items.Add(item147)
        item148 = __BuildControl__control148()
        items.Add(item148)
        item149 = __BuildControl__control149()
        items.Add(item149)
        item150 = __BuildControl__control150()
        items.Add(item150)
        item151 = __BuildControl__control151()
        items.Add(item151)
        item152 = __BuildControl__control152()
        items.Add(item152)
        item153 = __BuildControl__control153()
        items.Add(item153)
        item154 = __BuildControl__control154()
        items.Add(item154)
        item155 = __BuildControl__control155()
        items.Add(item155)
        item156 = __BuildControl__control156()
        items.Add(item156)
        item157 = __BuildControl__control157()
        items.Add(item157)
        item158 = __BuildControl__control158()
        items.Add(item158)
        item159 = __BuildControl__control159()
        items.Add(item159)
        item160 = __BuildControl__control160()
        items.Add(item160)
        item161 = __BuildControl__control161()
        items.Add(item161)
        item162 = __BuildControl__control162()
        items.Add(item162)
        item163 = __BuildControl__control163()
        items.Add(item163)
        item164 = __BuildControl__control164()
        items.Add(item164)
        item165 = __BuildControl__control165()
        items.Add(item165)
        item166 = __BuildControl__control166()
        items.Add(item166)
        item167 = __BuildControl__control167()
        items.Add(item167)
        item168 = __BuildControl__control168()
        items.Add(item168)
        item169 = __BuildControl__control169()
        items.Add(item169)
        item170 = __BuildControl__control170()
        items.Add(item170)
        item171 = __BuildControl__control171()
        items.Add(item171)
        item172 = __BuildControl__control172()
        items.Add(item172)
        item173 = __BuildControl__control173()
        items.Add(item173)
        item174 = __BuildControl__control174()
        items.Add(item174)
        item175 = __BuildControl__control175()
        items.Add(item175)
        item176 = __BuildControl__control176()
        items.Add(item176)
        item177 = __BuildControl__control177()
        items.Add(item177)
        item178 = __BuildControl__control178()
        items.Add(item178)
        item179 = __BuildControl__control179()
        items.Add(item179)
        item180 = __BuildControl__control180()
        items.Add(item180)
        item181 = __BuildControl__control181()
        items.Add(item181)
        item182 = __BuildControl__control182()
        items.Add(item182)
        item183 = __BuildControl__control183()
        items.Add(item183)
        item184 = __BuildControl__control184()
        items.Add(item184)
        item185 = __BuildControl__control185()
        items.Add(item185)
        item186 = __BuildControl__control186()
        items.Add(item186)
        item187 = __BuildControl__control187()
        items.Add(item187)
        item188 = __BuildControl__control188()
        items.Add(item188)
        item189 = __BuildControl__control189()
        items.Add(item189)
        item190 = __BuildControl__control190()
        items.Add(item190)
        item191 = __BuildControl__control191()
        items.Add(item191)
        item192 = __BuildControl__control192()
        items.Add(item192)
        item193 = __BuildControl__control193()
        items.Add(item193)
        item194 = __BuildControl__control194()
        items.Add(item194)
        item195 = __BuildControl__control195()
        items.Add(item195)
        item196 = __BuildControl__control196()
        items.Add(item196)
        item197 = __BuildControl__control197()
        items.Add(item197)
        item198 = __BuildControl__control198()
        items.Add(item198)
        item199 = __BuildControl__control199()
        items.Add(item199)
        item200 = __BuildControl__control200()
        items.Add(item200)
        item201 = __BuildControl__control201()
        items.Add(item201)
        item202 = __BuildControl__control202()
        items.Add(item202)
        item203 = __BuildControl__control203()
        items.Add(item203)
        item204 = __BuildControl__control204()
        items.Add(item204)
        item205 = __BuildControl__control205()
        items.Add(item205)
        item206 = __BuildControl__control206()
        items.Add(item206)
        item207 = __BuildControl__control207()
        items.Add(item207)
        item208 = __BuildControl__control208()
        items.Add(item208)
        item209 = __BuildControl__control209()
        items.Add(item209)
        item210 = __BuildControl__control210()
        items.Add(item210)
        item211 = __BuildControl__control211()
        items.Add(item211)
        item212 = __BuildControl__control212()
        items.Add(item212)
        item213 = __BuildControl__control213()
        items.Add(item213)
        item214 = __BuildControl__control214()
        items.Add(item214)
        item215 = __BuildControl__control215()
        items.Add(item215)
        item216 = __BuildControl__control216()
        items.Add(item216)
        item217 = __BuildControl__control217()
        items.Add(item217)
        item218 = __BuildControl__control218()
        items.Add(item218)
        item219 = __BuildControl__control219()
        items.Add(item219)
        item220 = __BuildControl__control220()
        items.Add(item220)
        item221 = __BuildControl__control221()
        items.Add(item221)
        item222 = __BuildControl__control222()
        items.Add(item222)
        item223 = __BuildControl__control223()
        items.Add(item223)
        item224 = __BuildControl__control224()
        items.Add(item224)
        item225 = __BuildControl__control225()
        items.Add(item225)
        item226 = __BuildControl__control226()
        items.Add(item226)
        item227 = __BuildControl__control227()
        items.Add(item227)
        item228 = __BuildControl__control228()
        items.Add(item228)
        item229 = __BuildControl__control229()
        items.Add(item229)
        item230 = __BuildControl__control230()
        items.Add(item230)
        item231 = __BuildControl__control231()
        items.Add(item231)
        item232 = __BuildControl__control232()
        items.Add(item232)
        item233 = __BuildControl__control233()
        items.Add(item233)
        item234 = __BuildControl__control234()
        items.Add(item234)
        item235 = __BuildControl__control235()
        items.Add(item235)
        item236 = __BuildControl__control236()
        items.Add(item236)
        item237 = __BuildControl__control237()
        items.Add(item237)
        item238 = __BuildControl__control238()
        items.Add(item238)
        item239 = __BuildControl__control239()
        items.Add(item239)
        item240 = __BuildControl__control240()
        items.Add(item240)
        item241 = __BuildControl__control241()
        items.Add(item241)
        item242 = __BuildControl__control242()
        items.Add(item242)
        item243 = __BuildControl__control243()
        items.Add(item243)
        item244 = __BuildControl__control244()
        items.Add(item244)
        item245 = __BuildControl__control245()
        items.Add(item245)
        item246 = __BuildControl__control246()
        items.Add(item246)
        item247 = __BuildControl__control247()
        items.Add(item247)
        item248 = __BuildControl__control248()
        items.Add(item248)
        item249 = __BuildControl__control249()
        items.Add(item249)
        item250 = __BuildControl__control250()
        items.Add(item250)
        item251 = __BuildControl__control251()
        items.Add(item251)
        item252 = __BuildControl__control252()
        items.Add(item252)
        item253 = __BuildControl__control253()
        items.Add(item253)
        item254 = __BuildControl__control254()
        items.Add(item254)
        item255 = __BuildControl__control255()
        items.Add(item255)
        item256 = __BuildControl__control256()
        items.Add(item256)
        item257 = __BuildControl__control257()
        items.Add(item257)
        item258 = __BuildControl__control258()
        items.Add(item258)
        item259 = __BuildControl__control259()
        items.Add(item259)
        item260 = __BuildControl__control260()
        items.Add(item260)
        item261 = __BuildControl__control261()
        items.Add(item261)
        item262 = __BuildControl__control262()
        items.Add(item262)
        item263 = __BuildControl__control263()
        items.Add(item263)
        item264 = __BuildControl__control264()
        items.Add(item264)
        item265 = __BuildControl__control265()
        items.Add(item265)
        item266 = __BuildControl__control266()
        items.Add(item266)
        item267 = __BuildControl__control267()
        items.Add(item267)
        item268 = __BuildControl__control268()
        items.Add(item268)
        item269 = __BuildControl__control269()
        items.Add(item269)
        item270 = __BuildControl__control270()
        items.Add(item270)
        item271 = __BuildControl__control271()
        items.Add(item271)
        item272 = __BuildControl__control272()
        items.Add(item272)
        item273 = __BuildControl__control273()
        items.Add(item273)
        item274 = __BuildControl__control274()
        items.Add(item274)
        item275 = __BuildControl__control275()
        items.Add(item275)
        item276 = __BuildControl__control276()
        items.Add(item276)
        item277 = __BuildControl__control277()
        items.Add(item277)
        item278 = __BuildControl__control278()
        items.Add(item278)
        item279 = __BuildControl__control279()
        items.Add(item279)
        item280 = __BuildControl__control280()
        items.Add(item280)
        item281 = __BuildControl__control281()
        items.Add(item281)
        item282 = __BuildControl__control282()
        items.Add(item282)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlDropDownListGlobalCountry() As TCAdmin.SDK.Web.UI.DropDownList
        Dim result As TCAdmin.SDK.Web.UI.DropDownList
        Dim ctrl As TCAdmin.SDK.Web.UI.DropDownList = New TCAdmin.SDK.Web.UI.DropDownList()
        DropDownListGlobalCountry = ctrl
        ctrl.SkinID = "DropDownList"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "DropDownListGlobalCountry"
        ctrl.Visible = False
        ctrl.EnableViewState = False
        __BuildControl__control42(ctrl.Items)
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabelServerMessage() As TCAdmin.SDK.Web.UI.Label
        Dim result As TCAdmin.SDK.Web.UI.Label
        Dim ctrl As TCAdmin.SDK.Web.UI.Label = New TCAdmin.SDK.Web.UI.Label()
        LabelServerMessage = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelServerMessage"
        ctrl.EnableViewState = False
        ctrl.Text = "Send Message:"
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlTextBoxServerMessage() As TCAdmin.SDK.Web.UI.TextBox
        Dim result As TCAdmin.SDK.Web.UI.TextBox
        Dim ctrl As TCAdmin.SDK.Web.UI.TextBox = New TCAdmin.SDK.Web.UI.TextBox()
        TextBoxServerMessage = ctrl
        ctrl.SkinID = "TextBox"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "TextBoxServerMessage"
        ctrl.MaxLength = 255
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLinkButtonServerMessage() As TCAdmin.SDK.Web.UI.LinkButton
        Dim result As TCAdmin.SDK.Web.UI.LinkButton
        Dim ctrl As TCAdmin.SDK.Web.UI.LinkButton = New TCAdmin.SDK.Web.UI.LinkButton()
        LinkButtonServerMessage = ctrl
        ctrl.SkinID = "LinkButton"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LinkButtonServerMessage"
        ctrl.Text = "[ Go ]"
        ctrl.ToolTip = "Send a message to all players connected to this Teamspeak server."
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlPlaceHolderGlobalTS2Info() As TCAdmin.SDK.Web.UI.PlaceHolder
        Dim result As TCAdmin.SDK.Web.UI.PlaceHolder
        Dim ctrl As TCAdmin.SDK.Web.UI.PlaceHolder = New TCAdmin.SDK.Web.UI.PlaceHolder()
        PlaceHolderGlobalTS2Info = ctrl
        ctrl.ID = "PlaceHolderGlobalTS2Info"
        Dim adminEmailLabel, serverMessageLabel As TCAdmin.SDK.Web.UI.Label
        Dim serverMessageTextBox As TCAdmin.SDK.Web.UI.TextBox
        Dim serverMessageButton As TCAdmin.SDK.Web.UI.LinkButton
        Dim adminEmailDisplay, ispLinkUrlLabel, ispLinkUrlDisplay, ispNameLabel, ispNameDisplay, countryLabel, countryDisplay As TCAdmin.SDK.Web.UI.Label
        Dim countryList As TCAdmin.SDK.Web.UI.DropDownList
        Dim parser As System.Web.UI.IParserAccessor = ctrl
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                <tr>" & vbCrLf & "                                    <td class=""FieldName"">" & vbCrLf & "                                        "))
        adminEmailLabel = __BuildControlLabelGlobalAdminEmail()
        parser.AddParsedSubObject(adminEmailLabel)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                    </td>" & vbCrLf & "                                    <td class=""FieldValue"">" & vbCrLf & "                                        "))
        adminEmailDisplay = __BuildControlLabelGlobalAdminEmailDisplay()
        parser.AddParsedSubObject(adminEmailDisplay)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                    </td>" & vbCrLf & "                                </tr>" & vbCrLf & "                                <tr>" & vbCrLf & "                                    <td class=""FieldName"">" & vbCrLf & "                                        "))
        ispLinkUrlLabel = __BuildControlLabelGlobalISPLinkURL()
        parser.AddParsedSubObject(ispLinkUrlLabel)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                    </td>" & vbCrLf & "                                    <td class=""FieldValue"">" & vbCrLf & "                                        "))
        ispLinkUrlDisplay = __BuildControlLabelGlobalISPLinkURLDisplay()
        parser.AddParsedSubObject(ispLinkUrlDisplay)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                    </td>" & vbCrLf & "                                </tr>" & vbCrLf & "                                <tr>" & vbCrLf & "                                    <td class=""FieldName"">" & vbCrLf & "                                        "))
        ispNameLabel = __BuildControlLabelGlobalISPName()
        parser.AddParsedSubObject(ispNameLabel)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                    </td>" & vbCrLf & "                                    <td class=""FieldValue"">" & vbCrLf & "                                        "))
        ispNameDisplay = __BuildControlLabelGlobalISPNameDisplay()
        parser.AddParsedSubObject(ispNameDisplay)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                    </td>" & vbCrLf & "                                </tr>" & vbCrLf & "                                <tr>" & vbCrLf & "                                    <td class=""FieldName"">" & vbCrLf & "                                        "))
        countryLabel = __BuildControlLabelGlobalCountry()
        parser.AddParsedSubObject(countryLabel)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                    </td>" & vbCrLf & "                                    <td class=""FieldValue"">" & vbCrLf & "                                        "))
        countryDisplay = __BuildControlLabelGlobalCountryDisplay()
        parser.AddParsedSubObject(countryDisplay)
        countryList = __BuildControlDropDownListGlobalCountry()
        parser.AddParsedSubObject(countryList)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                    </td>" & vbCrLf & "                                </tr>" & vbCrLf & "                                <tr>" & vbCrLf & "                                    <td class=""FieldName"">" & vbCrLf & "                                        "))
        serverMessageLabel = __BuildControlLabelServerMessage()
        parser.AddParsedSubObject(serverMessageLabel)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                    </td>" & vbCrLf & "                                    <td class=""FieldValue NoWrap"">" & vbCrLf & "                                        "))
        serverMessageTextBox = __BuildControlTextBoxServerMessage()
        parser.AddParsedSubObject(serverMessageTextBox)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl("&nbsp;" & vbCrLf & "                                        "))
        serverMessageButton = __BuildControlLinkButtonServerMessage()
        parser.AddParsedSubObject(serverMessageButton)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(542, 317, True))
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabelFileBwidthSent() As TCAdmin.SDK.Web.UI.Label
        Dim result As TCAdmin.SDK.Web.UI.Label
        Dim ctrl As TCAdmin.SDK.Web.UI.Label = New TCAdmin.SDK.Web.UI.Label()
        LabelFileBwidthSent = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelFileBwidthSent"
        ctrl.EnableViewState = False
        ctrl.Text = "File Bandwidth Sent:"
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabelFileBwidthSentDisplay() As TCAdmin.SDK.Web.UI.Label
        Dim result As TCAdmin.SDK.Web.UI.Label
        Dim ctrl As TCAdmin.SDK.Web.UI.Label = New TCAdmin.SDK.Web.UI.Label()
        LabelFileBwidthSentDisplay = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelFileBwidthSentDisplay"
        ctrl.EnableViewState = False
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabelFileBwidthReceived() As TCAdmin.SDK.Web.UI.Label
        Dim result As TCAdmin.SDK.Web.UI.Label
        Dim ctrl As TCAdmin.SDK.Web.UI.Label = New TCAdmin.SDK.Web.UI.Label()
        LabelFileBwidthReceived = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelFileBwidthReceived"
        ctrl.EnableViewState = False
        ctrl.Text = "File Bandwidth Received:"
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabelFileBwidthReceivedDisplay() As TCAdmin.SDK.Web.UI.Label
        Dim result As TCAdmin.SDK.Web.UI.Label
        Dim ctrl As TCAdmin.SDK.Web.UI.Label = New TCAdmin.SDK.Web.UI.Label()
        LabelFileBwidthReceivedDisplay = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelFileBwidthReceivedDisplay"
        ctrl.EnableViewState = False
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlPlaceHolderGlobalTS3Info() As TCAdmin.SDK.Web.UI.PlaceHolder
        Dim result As TCAdmin.SDK.Web.UI.PlaceHolder
        Dim ctrl As TCAdmin.SDK.Web.UI.PlaceHolder = New TCAdmin.SDK.Web.UI.PlaceHolder()
        PlaceHolderGlobalTS3Info = ctrl
        ctrl.ID = "PlaceHolderGlobalTS3Info"
        Dim sentLabel, sentDisplay, receivedLabel, receivedDisplay As TCAdmin.SDK.Web.UI.Label
        Dim parser As System.Web.UI.IParserAccessor = ctrl
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                <tr>" & vbCrLf & "                                    <td class=""FieldName"">" & vbCrLf & "                                        "))
        sentLabel = __BuildControlLabelFileBwidthSent()
        parser.AddParsedSubObject(sentLabel)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                    </td>" & vbCrLf & "                                    <td class=""FieldValue"">" & vbCrLf & "                                        "))
        sentDisplay = __BuildControlLabelFileBwidthSentDisplay()
        parser.AddParsedSubObject(sentDisplay)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                    </td>" & vbCrLf & "                                </tr>" & vbCrLf & "                                <tr>" & vbCrLf & "                                    <td class=""FieldName"">" & vbCrLf & "                                        "))
        receivedLabel = __BuildControlLabelFileBwidthReceived()
        parser.AddParsedSubObject(receivedLabel)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                    </td>" & vbCrLf & "                                    <td class=""FieldValue"">" & vbCrLf & "                                        "))
        receivedDisplay = __BuildControlLabelFileBwidthReceivedDisplay()
        parser.AddParsedSubObject(receivedDisplay)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(859, 317, True))
        result = ctrl
        Return result
    End Function

End Class
End Namespace
