<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl" %>
<%-- The specialists of a display, opened in place (SpecialistListContent), and a specialist's worker numbers (WorkNumbers),
     its active worker number shown when its ID is typed (GetActiveWorkerNumber). --%>
<% Html.RenderPartial("_ActionForm", Nothing, New ViewDataDictionary(ViewData) From {{"FormAction", "SpecialistListContent"}, {"FormMethod", "get"}, {"FormCall", True}}) %>
<form method="get" action="<%= Url.Action("WorkNumbers") %>">
    <label>Specialist ID <input name="ID" value="" data-required="data-required" /></label>
    Active worker number: <span data-fill="<%= Url.Action("GetActiveWorkerNumber") %>" data-get data-key="WorkerNumber" data-on="ID"></span>
    <input type="submit" value="WorkNumbers" />
</form>
