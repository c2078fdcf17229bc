<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl" %>
<%-- The children a notice lists, with their providers; posted to UpdateChildrenListing, one value a row in each list. --%>
<form method="post" action="<%= Url.Action("UpdateChildrenListing") %>">
    <%= Html.Hidden("FamilyNOAID", ViewData("FamilyNOAID")) %>
    <table>
    <tr><th>Child</th><th>Birth date</th><th>Provider</th><th>Provider ID</th><th>On the notice</th></tr>
    <% For Each c As CAREData.FamilyNOAChildProvider_ChildrenListing_Item In ViewData("ChildrenList") %>
    <tr><td><%= Html.Encode(c.ChildName) %><input type="hidden" name="FamilyNOAChildproviderid" value="<%= c.FamilyNOAChildProviderID %>" /></td>
        <td><%= If(c.BirthDate.HasValue, c.BirthDate.Value.ToShortDateString(), "") %></td><td><%= Html.Encode(c.ProviderName) %></td>
        <td><input type="text" name="providerID" value="<%= c.ProviderID %>" /></td>
        <td><select name="includeOnNOA"><option value="False">No</option><option value="True"<%= If(c.IncludeOnNOA, " selected=""selected""", "") %>>Yes</option></select></td></tr>
    <% Next %>
    </table>
    <input type="submit" value="Save" />
</form>
