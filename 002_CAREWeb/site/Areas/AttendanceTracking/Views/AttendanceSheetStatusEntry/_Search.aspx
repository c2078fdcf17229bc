<%@ Page Title="Search Attendance Sheets" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Search Attendance Sheets</h2>
    <%-- The entries found (Search's _SearchResults, a fragment) show in place (data-call). --%>
    <form data-call method="get" action="<%= Url.Action("Search") %>">
        <label>Sheet ID <input name="ID" /></label> <label>Child ID <input name="ChildID" /></label> <label>Provider ID <input name="ProviderID" /></label>
        <label>Month <input name="Month" value="<%= ViewData("SearchMonthDefault") %>" /></label> <label>Year <input name="Year" value="<%= ViewData("SearchYearDefault") %>" /></label>
        <input type="submit" value="Search" />
    </form>
</asp:Content>
