<%@ Page Title="Provider children" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage(Of CAREData.Provider)" %>
<asp:Content ContentPlaceHolderID="MainContent" runat="server">
<% Html.RenderPartial("_Provider", Model) %>
<% Html.RenderPartial("_ProviderChildren", ViewData("Children")) %>
<form data-call method="get" action="<%= Url.Action("Children_Detail", "Provider", New With {.id = Model.ID}) %>">
    <% ' The filters start as those the list was made with (ChildInactiveFilter, ScheduleInactiveFilter).
       For Each s In {New With {.Label = "Children", .Name = "includeChildMode", .Value = ViewData("ChildInactiveFilter")}, New With {.Label = "Schedules", .Name = "includeScheduleMode", .Value = ViewData("ScheduleInactiveFilter")}} %>
    <label><%= s.Label %> <select name="<%= s.Name %>"><% For Each o In {"2|All", "0|Active", "1|Inactive"} %><option value="<%= o.Split("|"c)(0) %>"<%= If(CStr(s.Value) = o.Split("|"c)(0), " selected=""selected""", "") %>><%= o.Split("|"c)(1) %></option><% Next %></select></label>
    <% Next %>
    <input type="submit" value="List" />
</form>
</asp:Content>
