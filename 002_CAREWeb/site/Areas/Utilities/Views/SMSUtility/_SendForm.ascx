<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl(Of List(Of CAREData.SMSUtility_lstFamilyProvider_Result))" %>
<form data-call method="post" action="<%= Url.Action("SendSMS", "SMSUtility") %>" id="SendForm">
    <input type="hidden" name="ObjectTypeID" id="SendObjectTypeID" value="<%= If(ViewData("ObjectTypeID"), 0) %>" />
    <p><label for="Contacts">Send to</label>
       <select id="Contacts" multiple="multiple" size="8">
       <% For Each c In Model %><option value="<%= Html.AttributeEncode(c.ID) %>"><%= Html.Encode(c.Display) %></option><% Next %>
       </select>
       <input type="hidden" name="IDs" id="ContactIDs" /></p>
    <p><label for="Message">Message</label> <textarea id="Message" name="Message" rows="3" cols="60"></textarea></p>
    <input type="submit" value="Send" />
</form>
<script type="text/javascript">
    // SendSMS takes the chosen contacts as one comma-separated list.
    document.getElementById("SendForm").onsubmit = function () {
        document.getElementById("ContactIDs").value = Array.prototype.filter.call(document.getElementById("Contacts").options, function (o) { return o.selected; }).map(function (o) { return o.value; }).join(",");
    };
</script>
