<%@ Page Title="Employment schedule" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Employment schedule</h2>
    <% Html.RenderPartial("_FamilySchedule", Model) %>
    <form data-call method="get" action="<%= Url.Action("ValidateEmploymentSchedule") %>"><%= Html.Hidden("FamilyEmploymentScheduleID", Model.ID) %><input type="submit" value="Validate schedule" /></form>
</asp:Content>
