<%@ Page Title="Child absences" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Child absences</h2>
    <p>Child <%= ViewData("ChildID") %>, <%= Html.Encode(ViewData("StartDate")) %> to <%= Html.Encode(ViewData("StopDate")) %>:</p>
    <form data-call method="post" action="<%= Url.Action("GetChildAbsenceCount") %>">
        <% For Each key In {"ChildID", "StartDate", "StopDate"} %><input type="hidden" name="<%= key %>" value="<%= Html.AttributeEncode(ViewData(key)) %>" /><% Next %>
        <input type="submit" value="Absence days" />
    </form>
</asp:Content>
