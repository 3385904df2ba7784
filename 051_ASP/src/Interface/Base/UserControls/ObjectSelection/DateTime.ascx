<%@ Control Language="vb" AutoEventWireup="false" Inherits="Web.Base.DateTimePicker" %>
<%--2.0.3--%>

<script type="text/javascript">


function <%= ClientID %>_Enable()
{
    var picker = $find("<% = DateTimePicker.ClientID%>");
    picker.get_dateInput().enable();
    picker.get_popupButton().onclick = displayPopupButtonClickHandler;
    picker.get_timePopupButton().onclick = displayPopupButtonClickHandler;
}

function <%= ClientID %>_Disable()
{
    var picker = $find("<% = DateTimePicker.ClientID%>");
    picker.get_dateInput().disable();
    picker.get_popupButton().onclick = null;
    picker.get_timePopupButton().onclick = null;
}

</script>

<TCAdmin:DateTimePicker ID="DateTimePicker1" runat="server">
<TimeView headertext=""></TimeView>
</TCAdmin:DateTimePicker>
