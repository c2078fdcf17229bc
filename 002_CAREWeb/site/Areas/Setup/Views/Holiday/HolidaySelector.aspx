<%@ Page Title="Federal holidays" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <%-- Choosing the federal holidays of a year (HolidaySelectorDetail for another year, opened in place with its
         copy) to add to the agency's holidays, and copying the agency's holidays to every provider. --%>
    <h2>Federal holidays <%= ViewData("Year") %></h2>
    <form data-call method="get" action="<%= Url.Action("HolidaySelectorDetail") %>">
        <label for="Year">Year</label> <input type="text" id="Year" name="Year" value="<%= ViewData("Year") %>" /> <input type="submit" value="Show" />
    </form>
    <% Html.RenderPartial("_HolidaySelectorDetail") %>
    <form data-call method="post" action="<%= Url.Action("CopyToAllProviders") %>"><%= Html.AntiForgeryToken() %><input type="submit" value="Copy holidays to all providers" /></form>
    <% Html.RenderPartial("_BackLink") %>
</asp:Content>
