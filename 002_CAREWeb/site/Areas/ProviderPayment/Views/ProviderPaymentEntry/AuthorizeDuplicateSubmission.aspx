<%@ Page Title="Authorize duplicate submission" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Authorize duplicate submission</h2>
    <form data-call method="post" action="<%= Url.Action("ValidateDuplicateSubmissionAuthorization") %>">
        <% For Each key In {"ChildID", "View", "ProviderID", "ProviderAPID", "ControlNumber", "StartDate", "StopDate", "DivisionID", "ProgramID"} %>
        <input type="hidden" name="<%= key %>_Authorize" value="<%= Html.AttributeEncode(ViewData(key)) %>" />
        <% Next %>
        <label>User name <input type="text" name="username" /></label>
        <label>Password <input type="password" name="password" /></label>
        <input type="submit" value="Authorize" />
    </form>
</asp:Content>
