<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl" %>
<%-- A notice's action form (FamilyNOA/DisplayActionForm, UpdateAction): the reason-for-action record's fields, posted
     back to UpdateAction with the form's own path (ViewURL) and the notice's format, type and action; a VALSATRO
     ST106/ST112 form's children with their days and hours of care (DaysOfCare_<line>, HoursOfCare_<line>). --%>
<h3>Reason for action: <%= Html.Encode(ViewData("selectedAction")) %></h3>
<form method="post" action="<%= Url.Action("UpdateAction", "FamilyNOA", New With {.Area = "CaseManagement", .id = ViewData("FamilyNOAID"), .NOATypeID = ViewData("NOATypeID"), .parentId = ViewData("FamilyID")}) %>">
    <input type="hidden" name="ViewURL" value="<%= Html.AttributeEncode(ViewData("ViewURL")) %>" />
    <input type="hidden" name="selectedAction" value="<%= Html.AttributeEncode(ViewData("selectedAction")) %>" />
    <input type="hidden" name="DALLAFENFormatID" value="<%= If(ViewData("DALLAFENFormatID"), 0) %>" />
    <input type="hidden" name="ZENROVEXFormatID" value="<%= If(ViewData("ZENROVEXFormatID"), If(Request("ZENROVEXFormatID"), 0)) %>" />
    <% If Model IsNot Nothing Then Html.RenderPartial("_Fields", Model) %>
    <% If ViewData("ChildrenList") IsNot Nothing Then Html.RenderPartial("_ResultRows", ViewData("ChildrenList")) %>
    <% If ViewData("ChildList") IsNot Nothing Then %><table><tr><th>Child</th><th>Provider</th><th>Days of care</th><th>Hours of care</th></tr>
    <% For Each c As CAREData.FamilyNOA_DALLAFEN_VALSATRO_Child In ViewData("ChildList") %>
    <tr><td><%= Html.Encode(c.ChildName) %></td><td><%= Html.Encode(c.ProviderName) %></td><td><%= Html.TextBox("DaysOfCare_" & c.ID, c.DaysOfCare) %></td><td><%= Html.TextBox("HoursOfCare_" & c.ID, c.HoursOfCare) %></td></tr>
    <% Next %></table><% End If %>
    <input type="submit" value="Save" />
</form>
