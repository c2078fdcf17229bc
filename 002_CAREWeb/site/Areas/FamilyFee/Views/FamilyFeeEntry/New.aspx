<%@ Page Title="New Fee Entry" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>New Fee Entry</h2>
    <%-- A fee line entered by hand for a family (Create), by user <%= ViewData("UserID") %>. --%>
    <form method="post" action="<%= Url.Action("Create") %>">
        <label>Family ID <input name="familyID" /></label>
        <% For Each f In {"ChildID", "ProgramID", "ProviderID", "StartDate", "StopDate", "PaymentTypeID", "CareTimeID", "RateTypeID", "Rate", "Units", "Total"} %>
        <label><%= f %> <input name="<%= f %>" /></label>
        <% Next %>
        <input type="submit" value="Add" />
    </form>
</asp:Content>
