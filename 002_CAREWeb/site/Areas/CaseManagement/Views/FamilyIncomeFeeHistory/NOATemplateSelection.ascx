<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl(Of List(Of CAREData.NOATemplateItem))" %>
<%-- The NOA templates in effect for the family on the date; the chosen one goes to GenerateNOA. --%>
<form data-call method="get" action="<%= Url.Action("GenerateNOA") %>">
    <%= Html.Hidden("familyID", ViewData("FamilyID")) %>
    <%= Html.Hidden("EffectiveDate", CDate(ViewData("EffectiveDate")).ToString("MM/dd/yyyy")) %>
    <%= Html.Hidden("NOACategoryCode", ViewData("NOACategoryCode")) %>
    <%= Html.Hidden("NewIncomeRecord", ViewData("NewIncomeRecord")) %>
    <%= Html.Hidden("GenerateNOAOption", ViewData("GenerateNOAOption")) %>
    <p>NOA templates: <%= ViewData("Count") %></p>
    <table>
    <tr><th></th><th>Category</th><th>Type</th><th>Text</th></tr>
    <% For Each t In Model %>
    <tr><td><input type="radio" name="TemplateID" value="<%= t.NOATemplateID %>" /></td><td><%= Html.Encode(t.NOACategory) %></td><td><%= Html.Encode(t.TemplateType) %></td><td><%= Html.Encode(t.NOAText) %></td></tr>
    <% Next %>
    </table>
    <input type="submit" value="Generate NOA" />
</form>
