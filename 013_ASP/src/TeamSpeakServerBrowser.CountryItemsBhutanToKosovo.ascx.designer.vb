Namespace ASP
Partial Public Class interface_gamehosting_usercontrols_teamspeakserverbrowser_ascx
    Inherits Global.Web.GameHosting.TeamSpeakServerBrowser1

    '''<summary>
    '''__BuildControl__control165 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control165() As System.Web.UI.WebControls.ListItem
        Dim ctrl As System.Web.UI.WebControls.ListItem

        ctrl = New System.Web.UI.WebControls.ListItem

        ctrl.Value = "3216"

        ctrl.Text = "Bhutan"

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control166 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control166() As System.Web.UI.WebControls.ListItem
        Dim ctrl As System.Web.UI.WebControls.ListItem

        ctrl = New System.Web.UI.WebControls.ListItem

        ctrl.Value = "3223"

        ctrl.Text = "India"

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control167 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control167() As System.Web.UI.WebControls.ListItem
        Dim ctrl As System.Web.UI.WebControls.ListItem

        ctrl = New System.Web.UI.WebControls.ListItem

        ctrl.Value = "3225"

        ctrl.Text = "Iran"

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control168 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control168() As System.Web.UI.WebControls.ListItem
        Dim ctrl As System.Web.UI.WebControls.ListItem

        ctrl = New System.Web.UI.WebControls.ListItem

        ctrl.Value = "3230"

        ctrl.Text = "Kazakhstan"

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control169 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control169() As System.Web.UI.WebControls.ListItem
        Dim ctrl As System.Web.UI.WebControls.ListItem

        ctrl = New System.Web.UI.WebControls.ListItem

        ctrl.Value = "3234"

        ctrl.Text = "Kyrgyzstan"

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control170 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control170() As System.Web.UI.WebControls.ListItem
        Dim ctrl As System.Web.UI.WebControls.ListItem

        ctrl = New System.Web.UI.WebControls.ListItem

        ctrl.Value = "3239"

        ctrl.Text = "Maldives"

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control171 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control171() As System.Web.UI.WebControls.ListItem
        Dim ctrl As System.Web.UI.WebControls.ListItem

        ctrl = New System.Web.UI.WebControls.ListItem

        ctrl.Value = "3242"

        ctrl.Text = "Nepal"

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control172 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control172() As System.Web.UI.WebControls.ListItem
        Dim ctrl As System.Web.UI.WebControls.ListItem

        ctrl = New System.Web.UI.WebControls.ListItem

        ctrl.Value = "3244"

        ctrl.Text = "Pakistan"

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control173 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control173() As System.Web.UI.WebControls.ListItem
        Dim ctrl As System.Web.UI.WebControls.ListItem

        ctrl = New System.Web.UI.WebControls.ListItem

        ctrl.Value = "3250"

        ctrl.Text = "Sri Lanka"

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control174 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control174() As System.Web.UI.WebControls.ListItem
        Dim ctrl As System.Web.UI.WebControls.ListItem

        ctrl = New System.Web.UI.WebControls.ListItem

        ctrl.Value = "3252"

        ctrl.Text = "Tajikistan"

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control175 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control175() As System.Web.UI.WebControls.ListItem
        Dim ctrl As System.Web.UI.WebControls.ListItem

        ctrl = New System.Web.UI.WebControls.ListItem

        ctrl.Value = "3255"

        ctrl.Text = "Turkmenistan"

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control176 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control176() As System.Web.UI.WebControls.ListItem
        Dim ctrl As System.Web.UI.WebControls.ListItem

        ctrl = New System.Web.UI.WebControls.ListItem

        ctrl.Value = "3257"

        ctrl.Text = "Uzbekistan"

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control177 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control177() As System.Web.UI.WebControls.ListItem
        Dim ctrl As System.Web.UI.WebControls.ListItem

        ctrl = New System.Web.UI.WebControls.ListItem

        ctrl.Value = "3270"

        ctrl.Text = "British Indian Ocean Territory"

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control178 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control178() As System.Web.UI.WebControls.ListItem
        Dim ctrl As System.Web.UI.WebControls.ListItem

        ctrl = New System.Web.UI.WebControls.ListItem

        ctrl.Value = "3417"

        ctrl.Text = "Brunei Darussalam"

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control179 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control179() As System.Web.UI.WebControls.ListItem
        Dim ctrl As System.Web.UI.WebControls.ListItem

        ctrl = New System.Web.UI.WebControls.ListItem

        ctrl.Value = "3418"

        ctrl.Text = "Cambodia"

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control180 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control180() As System.Web.UI.WebControls.ListItem
        Dim ctrl As System.Web.UI.WebControls.ListItem

        ctrl = New System.Web.UI.WebControls.ListItem

        ctrl.Value = "3423"

        ctrl.Text = "East Timor"

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control181 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control181() As System.Web.UI.WebControls.ListItem
        Dim ctrl As System.Web.UI.WebControls.ListItem

        ctrl = New System.Web.UI.WebControls.ListItem

        ctrl.Value = "3424"

        ctrl.Text = "Indonesia"

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control182 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control182() As System.Web.UI.WebControls.ListItem
        Dim ctrl As System.Web.UI.WebControls.ListItem

        ctrl = New System.Web.UI.WebControls.ListItem

        ctrl.Value = "3435"

        ctrl.Text = "Lao People's Democratic Republic"

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control183 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control183() As System.Web.UI.WebControls.ListItem
        Dim ctrl As System.Web.UI.WebControls.ListItem

        ctrl = New System.Web.UI.WebControls.ListItem

        ctrl.Value = "3438"

        ctrl.Text = "Malaysia"

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control184 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control184() As System.Web.UI.WebControls.ListItem
        Dim ctrl As System.Web.UI.WebControls.ListItem

        ctrl = New System.Web.UI.WebControls.ListItem

        ctrl.Value = "3441"

        ctrl.Text = "Myanmar"

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control185 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control185() As System.Web.UI.WebControls.ListItem
        Dim ctrl As System.Web.UI.WebControls.ListItem

        ctrl = New System.Web.UI.WebControls.ListItem

        ctrl.Value = "3446"

        ctrl.Text = "Philippines"

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control186 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control186() As System.Web.UI.WebControls.ListItem
        Dim ctrl As System.Web.UI.WebControls.ListItem

        ctrl = New System.Web.UI.WebControls.ListItem

        ctrl.Value = "3449"

        ctrl.Text = "Singapore"

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control187 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control187() As System.Web.UI.WebControls.ListItem
        Dim ctrl As System.Web.UI.WebControls.ListItem

        ctrl = New System.Web.UI.WebControls.ListItem

        ctrl.Value = "3453"

        ctrl.Text = "Thailand"

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control188 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control188() As System.Web.UI.WebControls.ListItem
        Dim ctrl As System.Web.UI.WebControls.ListItem

        ctrl = New System.Web.UI.WebControls.ListItem

        ctrl.Value = "3458"

        ctrl.Text = "Viet Nam"

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control189 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control189() As System.Web.UI.WebControls.ListItem
        Dim ctrl As System.Web.UI.WebControls.ListItem

        ctrl = New System.Web.UI.WebControls.ListItem

        ctrl.Value = "3471"

        ctrl.Text = "Christmas Island"

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control190 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control190() As System.Web.UI.WebControls.ListItem
        Dim ctrl As System.Web.UI.WebControls.ListItem

        ctrl = New System.Web.UI.WebControls.ListItem

        ctrl.Value = "3472"

        ctrl.Text = "Cocos (Keeling) Islands"

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control191 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control191() As System.Web.UI.WebControls.ListItem
        Dim ctrl As System.Web.UI.WebControls.ListItem

        ctrl = New System.Web.UI.WebControls.ListItem

        ctrl.Value = "3512"

        ctrl.Text = "Armenia"

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control192 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control192() As System.Web.UI.WebControls.ListItem
        Dim ctrl As System.Web.UI.WebControls.ListItem

        ctrl = New System.Web.UI.WebControls.ListItem

        ctrl.Value = "3513"

        ctrl.Text = "Azerbaijan"

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control193 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control193() As System.Web.UI.WebControls.ListItem
        Dim ctrl As System.Web.UI.WebControls.ListItem

        ctrl = New System.Web.UI.WebControls.ListItem

        ctrl.Value = "3514"

        ctrl.Text = "Bahrain"

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control194 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control194() As System.Web.UI.WebControls.ListItem
        Dim ctrl As System.Web.UI.WebControls.ListItem

        ctrl = New System.Web.UI.WebControls.ListItem

        ctrl.Value = "3520"

        ctrl.Text = "Cyprus"

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control195 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control195() As System.Web.UI.WebControls.ListItem
        Dim ctrl As System.Web.UI.WebControls.ListItem

        ctrl = New System.Web.UI.WebControls.ListItem

        ctrl.Value = "3521"

        ctrl.Text = "Georgia"

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control196 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control196() As System.Web.UI.WebControls.ListItem
        Dim ctrl As System.Web.UI.WebControls.ListItem

        ctrl = New System.Web.UI.WebControls.ListItem

        ctrl.Value = "3526"

        ctrl.Text = "Iraq"

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control197 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control197() As System.Web.UI.WebControls.ListItem
        Dim ctrl As System.Web.UI.WebControls.ListItem

        ctrl = New System.Web.UI.WebControls.ListItem

        ctrl.Value = "3527"

        ctrl.Text = "Israel"

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control198 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control198() As System.Web.UI.WebControls.ListItem
        Dim ctrl As System.Web.UI.WebControls.ListItem

        ctrl = New System.Web.UI.WebControls.ListItem

        ctrl.Value = "3529"

        ctrl.Text = "Jordan"

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control199 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control199() As System.Web.UI.WebControls.ListItem
        Dim ctrl As System.Web.UI.WebControls.ListItem

        ctrl = New System.Web.UI.WebControls.ListItem

        ctrl.Value = "3533"

        ctrl.Text = "Kuwait"

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control200 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control200() As System.Web.UI.WebControls.ListItem
        Dim ctrl As System.Web.UI.WebControls.ListItem

        ctrl = New System.Web.UI.WebControls.ListItem

        ctrl.Value = "3536"

        ctrl.Text = "Lebanon"

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control201 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control201() As System.Web.UI.WebControls.ListItem
        Dim ctrl As System.Web.UI.WebControls.ListItem

        ctrl = New System.Web.UI.WebControls.ListItem

        ctrl.Value = "3543"

        ctrl.Text = "Oman"

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control202 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control202() As System.Web.UI.WebControls.ListItem
        Dim ctrl As System.Web.UI.WebControls.ListItem

        ctrl = New System.Web.UI.WebControls.ListItem

        ctrl.Value = "3547"

        ctrl.Text = "Qatar"

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control203 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control203() As System.Web.UI.WebControls.ListItem
        Dim ctrl As System.Web.UI.WebControls.ListItem

        ctrl = New System.Web.UI.WebControls.ListItem

        ctrl.Value = "3548"

        ctrl.Text = "Saudi Arabia"

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control204 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control204() As System.Web.UI.WebControls.ListItem
        Dim ctrl As System.Web.UI.WebControls.ListItem

        ctrl = New System.Web.UI.WebControls.ListItem

        ctrl.Value = "3551"

        ctrl.Text = "Syrian Arab Republic"

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control205 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control205() As System.Web.UI.WebControls.ListItem
        Dim ctrl As System.Web.UI.WebControls.ListItem

        ctrl = New System.Web.UI.WebControls.ListItem

        ctrl.Value = "3554"

        ctrl.Text = "Turkey"

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control206 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control206() As System.Web.UI.WebControls.ListItem
        Dim ctrl As System.Web.UI.WebControls.ListItem

        ctrl = New System.Web.UI.WebControls.ListItem

        ctrl.Value = "3556"

        ctrl.Text = "United Arab Emirates"

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control207 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control207() As System.Web.UI.WebControls.ListItem
        Dim ctrl As System.Web.UI.WebControls.ListItem

        ctrl = New System.Web.UI.WebControls.ListItem

        ctrl.Value = "3559"

        ctrl.Text = "Yemen"

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control208 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control208() As System.Web.UI.WebControls.ListItem
        Dim ctrl As System.Web.UI.WebControls.ListItem

        ctrl = New System.Web.UI.WebControls.ListItem

        ctrl.Value = "4114"

        ctrl.Text = "Belarus"

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control209 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control209() As System.Web.UI.WebControls.ListItem
        Dim ctrl As System.Web.UI.WebControls.ListItem

        ctrl = New System.Web.UI.WebControls.ListItem

        ctrl.Value = "4117"

        ctrl.Text = "Bulgaria"

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control210 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control210() As System.Web.UI.WebControls.ListItem
        Dim ctrl As System.Web.UI.WebControls.ListItem

        ctrl = New System.Web.UI.WebControls.ListItem

        ctrl.Value = "4120"

        ctrl.Text = "Czech Republic"

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control211 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control211() As System.Web.UI.WebControls.ListItem
        Dim ctrl As System.Web.UI.WebControls.ListItem

        ctrl = New System.Web.UI.WebControls.ListItem

        ctrl.Value = "4132"

        ctrl.Text = "Hungary"

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control212 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control212() As System.Web.UI.WebControls.ListItem
        Dim ctrl As System.Web.UI.WebControls.ListItem

        ctrl = New System.Web.UI.WebControls.ListItem

        ctrl.Value = "4143"

        ctrl.Text = "Moldova"

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control213 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control213() As System.Web.UI.WebControls.ListItem
        Dim ctrl As System.Web.UI.WebControls.ListItem

        ctrl = New System.Web.UI.WebControls.ListItem

        ctrl.Value = "4147"

        ctrl.Text = "Poland"

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control214 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control214() As System.Web.UI.WebControls.ListItem
        Dim ctrl As System.Web.UI.WebControls.ListItem

        ctrl = New System.Web.UI.WebControls.ListItem

        ctrl.Value = "4149"

        ctrl.Text = "Romania"

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control215 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control215() As System.Web.UI.WebControls.ListItem
        Dim ctrl As System.Web.UI.WebControls.ListItem

        ctrl = New System.Web.UI.WebControls.ListItem

        ctrl.Value = "4150"

        ctrl.Text = "Russian Federation"

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control216 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control216() As System.Web.UI.WebControls.ListItem
        Dim ctrl As System.Web.UI.WebControls.ListItem

        ctrl = New System.Web.UI.WebControls.ListItem

        ctrl.Value = "4152"

        ctrl.Text = "Slovakia"

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control217 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control217() As System.Web.UI.WebControls.ListItem
        Dim ctrl As System.Web.UI.WebControls.ListItem

        ctrl = New System.Web.UI.WebControls.ListItem

        ctrl.Value = "4158"

        ctrl.Text = "Ukraine"

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control218 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control218() As System.Web.UI.WebControls.ListItem
        Dim ctrl As System.Web.UI.WebControls.ListItem

        ctrl = New System.Web.UI.WebControls.ListItem

        ctrl.Value = "4218"

        ctrl.Text = "Channel Islands"

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control219 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control219() As System.Web.UI.WebControls.ListItem
        Dim ctrl As System.Web.UI.WebControls.ListItem

        ctrl = New System.Web.UI.WebControls.ListItem

        ctrl.Value = "4222"

        ctrl.Text = "Denmark"

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control220 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control220() As System.Web.UI.WebControls.ListItem
        Dim ctrl As System.Web.UI.WebControls.ListItem

        ctrl = New System.Web.UI.WebControls.ListItem

        ctrl.Value = "4223"

        ctrl.Text = "Estonia"

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control221 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control221() As System.Web.UI.WebControls.ListItem
        Dim ctrl As System.Web.UI.WebControls.ListItem

        ctrl = New System.Web.UI.WebControls.ListItem

        ctrl.Value = "4224"

        ctrl.Text = "Faroe Islands"

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control222 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control222() As System.Web.UI.WebControls.ListItem
        Dim ctrl As System.Web.UI.WebControls.ListItem

        ctrl = New System.Web.UI.WebControls.ListItem

        ctrl.Value = "4225"

        ctrl.Text = "Finland"

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control223 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control223() As System.Web.UI.WebControls.ListItem
        Dim ctrl As System.Web.UI.WebControls.ListItem

        ctrl = New System.Web.UI.WebControls.ListItem

        ctrl.Value = "4233"

        ctrl.Text = "Iceland"

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control224 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control224() As System.Web.UI.WebControls.ListItem
        Dim ctrl As System.Web.UI.WebControls.ListItem

        ctrl = New System.Web.UI.WebControls.ListItem

        ctrl.Value = "4234"

        ctrl.Text = "Ireland"

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control225 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control225() As System.Web.UI.WebControls.ListItem
        Dim ctrl As System.Web.UI.WebControls.ListItem

        ctrl = New System.Web.UI.WebControls.ListItem

        ctrl.Value = "4235"

        ctrl.Text = "Isle of Man"

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control226 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control226() As System.Web.UI.WebControls.ListItem
        Dim ctrl As System.Web.UI.WebControls.ListItem

        ctrl = New System.Web.UI.WebControls.ListItem

        ctrl.Value = "4237"

        ctrl.Text = "Latvia"

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control227 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control227() As System.Web.UI.WebControls.ListItem
        Dim ctrl As System.Web.UI.WebControls.ListItem

        ctrl = New System.Web.UI.WebControls.ListItem

        ctrl.Value = "4239"

        ctrl.Text = "Lithuania"

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control228 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control228() As System.Web.UI.WebControls.ListItem
        Dim ctrl As System.Web.UI.WebControls.ListItem

        ctrl = New System.Web.UI.WebControls.ListItem

        ctrl.Value = "4246"

        ctrl.Text = "Norway"

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control229 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control229() As System.Web.UI.WebControls.ListItem
        Dim ctrl As System.Web.UI.WebControls.ListItem

        ctrl = New System.Web.UI.WebControls.ListItem

        ctrl.Value = "4255"

        ctrl.Text = "Svalbard and Jan Mayen Islands"

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control230 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control230() As System.Web.UI.WebControls.ListItem
        Dim ctrl As System.Web.UI.WebControls.ListItem

        ctrl = New System.Web.UI.WebControls.ListItem

        ctrl.Value = "4256"

        ctrl.Text = "Sweden"

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control231 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control231() As System.Web.UI.WebControls.ListItem
        Dim ctrl As System.Web.UI.WebControls.ListItem

        ctrl = New System.Web.UI.WebControls.ListItem

        ctrl.Value = "4259"

        ctrl.Text = "United Kingdom"

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control232 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control232() As System.Web.UI.WebControls.ListItem
        Dim ctrl As System.Web.UI.WebControls.ListItem

        ctrl = New System.Web.UI.WebControls.ListItem

        ctrl.Value = "4281"

        ctrl.Text = "Northern Ireland"

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control233 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control233() As System.Web.UI.WebControls.ListItem
        Dim ctrl As System.Web.UI.WebControls.ListItem

        ctrl = New System.Web.UI.WebControls.ListItem

        ctrl.Value = "4311"

        ctrl.Text = "Albania"

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control234 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control234() As System.Web.UI.WebControls.ListItem
        Dim ctrl As System.Web.UI.WebControls.ListItem

        ctrl = New System.Web.UI.WebControls.ListItem

        ctrl.Value = "4312"

        ctrl.Text = "Andorra"

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control235 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control235() As System.Web.UI.WebControls.ListItem
        Dim ctrl As System.Web.UI.WebControls.ListItem

        ctrl = New System.Web.UI.WebControls.ListItem

        ctrl.Value = "4316"

        ctrl.Text = "Bosnia and Herzegovina"

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control236 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control236() As System.Web.UI.WebControls.ListItem
        Dim ctrl As System.Web.UI.WebControls.ListItem

        ctrl = New System.Web.UI.WebControls.ListItem

        ctrl.Value = "4319"

        ctrl.Text = "Croatia"

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control237 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control237() As System.Web.UI.WebControls.ListItem
        Dim ctrl As System.Web.UI.WebControls.ListItem

        ctrl = New System.Web.UI.WebControls.ListItem

        ctrl.Value = "4329"

        ctrl.Text = "Gibraltar"

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control238 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control238() As System.Web.UI.WebControls.ListItem
        Dim ctrl As System.Web.UI.WebControls.ListItem

        ctrl = New System.Web.UI.WebControls.ListItem

        ctrl.Value = "4330"

        ctrl.Text = "Greece"

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control239 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control239() As System.Web.UI.WebControls.ListItem
        Dim ctrl As System.Web.UI.WebControls.ListItem

        ctrl = New System.Web.UI.WebControls.ListItem

        ctrl.Value = "4331"

        ctrl.Text = "Holy See"

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control240 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control240() As System.Web.UI.WebControls.ListItem
        Dim ctrl As System.Web.UI.WebControls.ListItem

        ctrl = New System.Web.UI.WebControls.ListItem

        ctrl.Value = "4336"

        ctrl.Text = "Italy"

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control241 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control241() As System.Web.UI.WebControls.ListItem
        Dim ctrl As System.Web.UI.WebControls.ListItem

        ctrl = New System.Web.UI.WebControls.ListItem

        ctrl.Value = "4341"

        ctrl.Text = "Macedonia"

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control242 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control242() As System.Web.UI.WebControls.ListItem
        Dim ctrl As System.Web.UI.WebControls.ListItem

        ctrl = New System.Web.UI.WebControls.ListItem

        ctrl.Value = "4342"

        ctrl.Text = "Malta"

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control243 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control243() As System.Web.UI.WebControls.ListItem
        Dim ctrl As System.Web.UI.WebControls.ListItem

        ctrl = New System.Web.UI.WebControls.ListItem

        ctrl.Value = "4348"

        ctrl.Text = "Portugal"

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control244 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control244() As System.Web.UI.WebControls.ListItem
        Dim ctrl As System.Web.UI.WebControls.ListItem

        ctrl = New System.Web.UI.WebControls.ListItem

        ctrl.Value = "4351"

        ctrl.Text = "San Marino"

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control245 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control245() As System.Web.UI.WebControls.ListItem
        Dim ctrl As System.Web.UI.WebControls.ListItem

        ctrl = New System.Web.UI.WebControls.ListItem

        ctrl.Value = "4353"

        ctrl.Text = "Slovenia"

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control246 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control246() As System.Web.UI.WebControls.ListItem
        Dim ctrl As System.Web.UI.WebControls.ListItem

        ctrl = New System.Web.UI.WebControls.ListItem

        ctrl.Value = "4354"

        ctrl.Text = "Spain"

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control247 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control247() As System.Web.UI.WebControls.ListItem
        Dim ctrl As System.Web.UI.WebControls.ListItem

        ctrl = New System.Web.UI.WebControls.ListItem

        ctrl.Value = "4361"

        ctrl.Text = "Yugoslavia"

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control248 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control248() As System.Web.UI.WebControls.ListItem
        Dim ctrl As System.Web.UI.WebControls.ListItem

        ctrl = New System.Web.UI.WebControls.ListItem

        ctrl.Value = "4380"

        ctrl.Text = "Kosovo"

        Return ctrl
    End Function

End Class
End Namespace
