Namespace ASP
Partial Public Class interface_gamehosting_usercontrols_teamspeakserverbrowser_ascx
    Inherits Global.Web.GameHosting.TeamSpeakServerBrowser1

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control81() As Global.System.Web.UI.WebControls.ListItem
        Dim result As Global.System.Web.UI.WebControls.ListItem
        Dim item As New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "1459"
        item.Text = "Swaziland"
        result = item
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control82() As Global.System.Web.UI.WebControls.ListItem
        Dim result As Global.System.Web.UI.WebControls.ListItem
        Dim item As New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "1470"
        item.Text = "Bouvet Island"
        result = item
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control83() As Global.System.Web.UI.WebControls.ListItem
        Dim result As Global.System.Web.UI.WebControls.ListItem
        Dim item As New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "1471"
        item.Text = "French Southern Territories"
        result = item
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control84() As Global.System.Web.UI.WebControls.ListItem
        Dim result As Global.System.Web.UI.WebControls.ListItem
        Dim item As New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "1472"
        item.Text = "Heard Island and McDonald Islands"
        result = item
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control85() As Global.System.Web.UI.WebControls.ListItem
        Dim result As Global.System.Web.UI.WebControls.ListItem
        Dim item As New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "1473"
        item.Text = "Mayotte"
        result = item
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control86() As Global.System.Web.UI.WebControls.ListItem
        Dim result As Global.System.Web.UI.WebControls.ListItem
        Dim item As New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "1513"
        item.Text = "Benin"
        result = item
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control87() As Global.System.Web.UI.WebControls.ListItem
        Dim result As Global.System.Web.UI.WebControls.ListItem
        Dim item As New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "1515"
        item.Text = "Burkina Faso"
        result = item
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control88() As Global.System.Web.UI.WebControls.ListItem
        Dim result As Global.System.Web.UI.WebControls.ListItem
        Dim item As New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "1518"
        item.Text = "Cape Verde"
        result = item
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control89() As Global.System.Web.UI.WebControls.ListItem
        Dim result As Global.System.Web.UI.WebControls.ListItem
        Dim item As New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "1524"
        item.Text = "Cote d'Ivoire"
        result = item
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control90() As Global.System.Web.UI.WebControls.ListItem
        Dim result As Global.System.Web.UI.WebControls.ListItem
        Dim item As New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "1531"
        item.Text = "Gambia"
        result = item
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control91() As Global.System.Web.UI.WebControls.ListItem
        Dim result As Global.System.Web.UI.WebControls.ListItem
        Dim item As New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "1532"
        item.Text = "Ghana"
        result = item
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control92() As Global.System.Web.UI.WebControls.ListItem
        Dim result As Global.System.Web.UI.WebControls.ListItem
        Dim item As New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "1533"
        item.Text = "Guinea"
        result = item
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control93() As Global.System.Web.UI.WebControls.ListItem
        Dim result As Global.System.Web.UI.WebControls.ListItem
        Dim item As New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "1534"
        item.Text = "Guinea-Bissau"
        result = item
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control94() As Global.System.Web.UI.WebControls.ListItem
        Dim result As Global.System.Web.UI.WebControls.ListItem
        Dim item As New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "1537"
        item.Text = "Liberia"
        result = item
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control95() As Global.System.Web.UI.WebControls.ListItem
        Dim result As Global.System.Web.UI.WebControls.ListItem
        Dim item As New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "1541"
        item.Text = "Mali"
        result = item
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control96() As Global.System.Web.UI.WebControls.ListItem
        Dim result As Global.System.Web.UI.WebControls.ListItem
        Dim item As New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "1542"
        item.Text = "Mauritania"
        result = item
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control97() As Global.System.Web.UI.WebControls.ListItem
        Dim result As Global.System.Web.UI.WebControls.ListItem
        Dim item As New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "1547"
        item.Text = "Niger"
        result = item
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control98() As Global.System.Web.UI.WebControls.ListItem
        Dim result As Global.System.Web.UI.WebControls.ListItem
        Dim item As New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "1548"
        item.Text = "Nigeria"
        result = item
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control99() As Global.System.Web.UI.WebControls.ListItem
        Dim result As Global.System.Web.UI.WebControls.ListItem
        Dim item As New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "1553"
        item.Text = "Senegal"
        result = item
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control100() As Global.System.Web.UI.WebControls.ListItem
        Dim result As Global.System.Web.UI.WebControls.ListItem
        Dim item As New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "1555"
        item.Text = "Sierra Leone"
        result = item
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control101() As Global.System.Web.UI.WebControls.ListItem
        Dim result As Global.System.Web.UI.WebControls.ListItem
        Dim item As New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "1561"
        item.Text = "Togo"
        result = item
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control102() As Global.System.Web.UI.WebControls.ListItem
        Dim result As Global.System.Web.UI.WebControls.ListItem
        Dim item As New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "2111"
        item.Text = "Anguilla"
        result = item
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control103() As Global.System.Web.UI.WebControls.ListItem
        Dim result As Global.System.Web.UI.WebControls.ListItem
        Dim item As New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "2112"
        item.Text = "Antigua and Barbuda"
        result = item
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control104() As Global.System.Web.UI.WebControls.ListItem
        Dim result As Global.System.Web.UI.WebControls.ListItem
        Dim item As New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "2114"
        item.Text = "Aruba"
        result = item
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control105() As Global.System.Web.UI.WebControls.ListItem
        Dim result As Global.System.Web.UI.WebControls.ListItem
        Dim item As New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "2115"
        item.Text = "Bahamas"
        result = item
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control106() As Global.System.Web.UI.WebControls.ListItem
        Dim result As Global.System.Web.UI.WebControls.ListItem
        Dim item As New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "2116"
        item.Text = "Barbados"
        result = item
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control107() As Global.System.Web.UI.WebControls.ListItem
        Dim result As Global.System.Web.UI.WebControls.ListItem
        Dim item As New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "2121"
        item.Text = "Virgin Islands (British)"
        result = item
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control108() As Global.System.Web.UI.WebControls.ListItem
        Dim result As Global.System.Web.UI.WebControls.ListItem
        Dim item As New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "2122"
        item.Text = "Cayman Islands"
        result = item
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control109() As Global.System.Web.UI.WebControls.ListItem
        Dim result As Global.System.Web.UI.WebControls.ListItem
        Dim item As New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "2126"
        item.Text = "Cuba"
        result = item
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control110() As Global.System.Web.UI.WebControls.ListItem
        Dim result As Global.System.Web.UI.WebControls.ListItem
        Dim item As New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "2127"
        item.Text = "Dominica"
        result = item
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control111() As Global.System.Web.UI.WebControls.ListItem
        Dim result As Global.System.Web.UI.WebControls.ListItem
        Dim item As New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "2128"
        item.Text = "Dominican Republic"
        result = item
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control112() As Global.System.Web.UI.WebControls.ListItem
        Dim result As Global.System.Web.UI.WebControls.ListItem
        Dim item As New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "2134"
        item.Text = "Grenada"
        result = item
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control113() As Global.System.Web.UI.WebControls.ListItem
        Dim result As Global.System.Web.UI.WebControls.ListItem
        Dim item As New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "2135"
        item.Text = "Guadeloupe"
        result = item
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control114() As Global.System.Web.UI.WebControls.ListItem
        Dim result As Global.System.Web.UI.WebControls.ListItem
        Dim item As New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "2138"
        item.Text = "Haiti"
        result = item
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control115() As Global.System.Web.UI.WebControls.ListItem
        Dim result As Global.System.Web.UI.WebControls.ListItem
        Dim item As New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "2140"
        item.Text = "Jamaica"
        result = item
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control116() As Global.System.Web.UI.WebControls.ListItem
        Dim result As Global.System.Web.UI.WebControls.ListItem
        Dim item As New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "2141"
        item.Text = "Martinique"
        result = item
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control117() As Global.System.Web.UI.WebControls.ListItem
        Dim result As Global.System.Web.UI.WebControls.ListItem
        Dim item As New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "2143"
        item.Text = "Montserrat"
        result = item
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control118() As Global.System.Web.UI.WebControls.ListItem
        Dim result As Global.System.Web.UI.WebControls.ListItem
        Dim item As New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "2144"
        item.Text = "Netherlands Antilles"
        result = item
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control119() As Global.System.Web.UI.WebControls.ListItem
        Dim result As Global.System.Web.UI.WebControls.ListItem
        Dim item As New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "2149"
        item.Text = "Puerto Rico"
        result = item
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control120() As Global.System.Web.UI.WebControls.ListItem
        Dim result As Global.System.Web.UI.WebControls.ListItem
        Dim item As New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "2150"
        item.Text = "Saint Kitts and Nevis"
        result = item
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control121() As Global.System.Web.UI.WebControls.ListItem
        Dim result As Global.System.Web.UI.WebControls.ListItem
        Dim item As New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "2151"
        item.Text = "Saint Lucia"
        result = item
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control122() As Global.System.Web.UI.WebControls.ListItem
        Dim result As Global.System.Web.UI.WebControls.ListItem
        Dim item As New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "2153"
        item.Text = "Saint Vincent and the Grenadines"
        result = item
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control123() As Global.System.Web.UI.WebControls.ListItem
        Dim result As Global.System.Web.UI.WebControls.ListItem
        Dim item As New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "2155"
        item.Text = "Trinidad and Tobago"
        result = item
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control124() As Global.System.Web.UI.WebControls.ListItem
        Dim result As Global.System.Web.UI.WebControls.ListItem
        Dim item As New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "2156"
        item.Text = "Turks and Caicos Islands"
        result = item
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control125() As Global.System.Web.UI.WebControls.ListItem
        Dim result As Global.System.Web.UI.WebControls.ListItem
        Dim item As New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "2158"
        item.Text = "Virgin Islands (United States)"
        result = item
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control126() As Global.System.Web.UI.WebControls.ListItem
        Dim result As Global.System.Web.UI.WebControls.ListItem
        Dim item As New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "2217"
        item.Text = "Belize"
        result = item
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control127() As Global.System.Web.UI.WebControls.ListItem
        Dim result As Global.System.Web.UI.WebControls.ListItem
        Dim item As New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "2225"
        item.Text = "Costa Rica"
        result = item
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control128() As Global.System.Web.UI.WebControls.ListItem
        Dim result As Global.System.Web.UI.WebControls.ListItem
        Dim item As New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "2230"
        item.Text = "El Salvador"
        result = item
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control129() As Global.System.Web.UI.WebControls.ListItem
        Dim result As Global.System.Web.UI.WebControls.ListItem
        Dim item As New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "2236"
        item.Text = "Guatemala"
        result = item
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control130() As Global.System.Web.UI.WebControls.ListItem
        Dim result As Global.System.Web.UI.WebControls.ListItem
        Dim item As New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "2239"
        item.Text = "Honduras"
        result = item
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control131() As Global.System.Web.UI.WebControls.ListItem
        Dim result As Global.System.Web.UI.WebControls.ListItem
        Dim item As New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "2242"
        item.Text = "Mexico"
        result = item
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control132() As Global.System.Web.UI.WebControls.ListItem
        Dim result As Global.System.Web.UI.WebControls.ListItem
        Dim item As New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "2245"
        item.Text = "Nicaragua"
        result = item
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control133() As Global.System.Web.UI.WebControls.ListItem
        Dim result As Global.System.Web.UI.WebControls.ListItem
        Dim item As New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "2246"
        item.Text = "Panama"
        result = item
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control134() As Global.System.Web.UI.WebControls.ListItem
        Dim result As Global.System.Web.UI.WebControls.ListItem
        Dim item As New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "2313"
        item.Text = "Argentina"
        result = item
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control135() As Global.System.Web.UI.WebControls.ListItem
        Dim result As Global.System.Web.UI.WebControls.ListItem
        Dim item As New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "2319"
        item.Text = "Bolivia"
        result = item
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control136() As Global.System.Web.UI.WebControls.ListItem
        Dim result As Global.System.Web.UI.WebControls.ListItem
        Dim item As New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "2320"
        item.Text = "Brazil"
        result = item
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control137() As Global.System.Web.UI.WebControls.ListItem
        Dim result As Global.System.Web.UI.WebControls.ListItem
        Dim item As New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "2323"
        item.Text = "Chile"
        result = item
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control138() As Global.System.Web.UI.WebControls.ListItem
        Dim result As Global.System.Web.UI.WebControls.ListItem
        Dim item As New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "2324"
        item.Text = "Colombia"
        result = item
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control139() As Global.System.Web.UI.WebControls.ListItem
        Dim result As Global.System.Web.UI.WebControls.ListItem
        Dim item As New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "2329"
        item.Text = "Ecuador"
        result = item
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control140() As Global.System.Web.UI.WebControls.ListItem
        Dim result As Global.System.Web.UI.WebControls.ListItem
        Dim item As New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "2331"
        item.Text = "Falkland Islands (Malvinas)"
        result = item
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control141() As Global.System.Web.UI.WebControls.ListItem
        Dim result As Global.System.Web.UI.WebControls.ListItem
        Dim item As New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "2332"
        item.Text = "French Guiana"
        result = item
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control142() As Global.System.Web.UI.WebControls.ListItem
        Dim result As Global.System.Web.UI.WebControls.ListItem
        Dim item As New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "2337"
        item.Text = "Guyana"
        result = item
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control143() As Global.System.Web.UI.WebControls.ListItem
        Dim result As Global.System.Web.UI.WebControls.ListItem
        Dim item As New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "2347"
        item.Text = "Paraguay"
        result = item
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control144() As Global.System.Web.UI.WebControls.ListItem
        Dim result As Global.System.Web.UI.WebControls.ListItem
        Dim item As New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "2348"
        item.Text = "Peru"
        result = item
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control145() As Global.System.Web.UI.WebControls.ListItem
        Dim result As Global.System.Web.UI.WebControls.ListItem
        Dim item As New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "2354"
        item.Text = "Suriname"
        result = item
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control146() As Global.System.Web.UI.WebControls.ListItem
        Dim result As Global.System.Web.UI.WebControls.ListItem
        Dim item As New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "2359"
        item.Text = "Uruguay"
        result = item
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control147() As Global.System.Web.UI.WebControls.ListItem
        Dim result As Global.System.Web.UI.WebControls.ListItem
        Dim item As New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "2360"
        item.Text = "Venezuela"
        result = item
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control148() As Global.System.Web.UI.WebControls.ListItem
        Dim result As Global.System.Web.UI.WebControls.ListItem
        Dim item As New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "2370"
        item.Text = "South Georgia and the South Sandwich Islands"
        result = item
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control149() As Global.System.Web.UI.WebControls.ListItem
        Dim result As Global.System.Web.UI.WebControls.ListItem
        Dim item As New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "2418"
        item.Text = "Bermuda"
        result = item
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control150() As Global.System.Web.UI.WebControls.ListItem
        Dim result As Global.System.Web.UI.WebControls.ListItem
        Dim item As New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "2421"
        item.Text = "Canada"
        result = item
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control151() As Global.System.Web.UI.WebControls.ListItem
        Dim result As Global.System.Web.UI.WebControls.ListItem
        Dim item As New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "2433"
        item.Text = "Greenland"
        result = item
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control152() As Global.System.Web.UI.WebControls.ListItem
        Dim result As Global.System.Web.UI.WebControls.ListItem
        Dim item As New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "2452"
        item.Text = "Saint Pierre and Miquelon"
        result = item
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control153() As Global.System.Web.UI.WebControls.ListItem
        Dim result As Global.System.Web.UI.WebControls.ListItem
        Dim item As New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "2457"
        item.Text = "United States"
        result = item
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control154() As Global.System.Web.UI.WebControls.ListItem
        Dim result As Global.System.Web.UI.WebControls.ListItem
        Dim item As New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "3119"
        item.Text = "China"
        result = item
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control155() As Global.System.Web.UI.WebControls.ListItem
        Dim result As Global.System.Web.UI.WebControls.ListItem
        Dim item As New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "3122"
        item.Text = "Hong Kong"
        result = item
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control156() As Global.System.Web.UI.WebControls.ListItem
        Dim result As Global.System.Web.UI.WebControls.ListItem
        Dim item As New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "3128"
        item.Text = "Japan"
        result = item
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control157() As Global.System.Web.UI.WebControls.ListItem
        Dim result As Global.System.Web.UI.WebControls.ListItem
        Dim item As New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "3131"
        item.Text = "North Korea"
        result = item
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control158() As Global.System.Web.UI.WebControls.ListItem
        Dim result As Global.System.Web.UI.WebControls.ListItem
        Dim item As New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "3132"
        item.Text = "South Korea"
        result = item
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control159() As Global.System.Web.UI.WebControls.ListItem
        Dim result As Global.System.Web.UI.WebControls.ListItem
        Dim item As New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "3137"
        item.Text = "Macao"
        result = item
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control160() As Global.System.Web.UI.WebControls.ListItem
        Dim result As Global.System.Web.UI.WebControls.ListItem
        Dim item As New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "3140"
        item.Text = "Mongolia"
        result = item
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control161() As Global.System.Web.UI.WebControls.ListItem
        Dim result As Global.System.Web.UI.WebControls.ListItem
        Dim item As New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "3180"
        item.Text = "Taiwan"
        result = item
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control162() As Global.System.Web.UI.WebControls.ListItem
        Dim result As Global.System.Web.UI.WebControls.ListItem
        Dim item As New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "3181"
        item.Text = "Tibet"
        result = item
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control163() As Global.System.Web.UI.WebControls.ListItem
        Dim result As Global.System.Web.UI.WebControls.ListItem
        Dim item As New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "3211"
        item.Text = "Afghanistan"
        result = item
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control164() As Global.System.Web.UI.WebControls.ListItem
        Dim result As Global.System.Web.UI.WebControls.ListItem
        Dim item As New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "3215"
        item.Text = "Bangladesh"
        result = item
        Return result
    End Function
End Class
End Namespace
