<%@ Page Title="Projected Fees" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Projected Fees</h2>
    <form method="get" action="<%= Url.Action("ListByDateRange") %>">
        <label>Family ID <input name="FamilyID" data-required="data-required" /></label>
        <label>Start <input name="StartDate" data-required="data-required" value="<%= CDate(ViewData("StartDate")).ToString("MM/dd/yyyy") %>" /></label>
        <label>Stop <input name="StopDate" data-required="data-required" value="<%= CDate(ViewData("StopDate")).ToString("MM/dd/yyyy") %>" /></label>
        <input type="submit" value="Show" />
    </form>
</asp:Content>
