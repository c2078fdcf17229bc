<%@ Page Title="Reminder" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Reminder: <%= Html.Encode(ViewData("FamilyName")) %></h2>
    <% Html.RenderPartial("_ReminderForm", Model) %>
    <% If Model IsNot Nothing AndAlso Model.ID <> 0 Then %><form data-call method="get" action="<%= Url.Action("ViewUpdateActivity", New With {.lngID = Model.ID}) %>"><input type="submit" value="History" /></form><% End If %>
    <p><%= Html.ActionLink("Back to the reminders", "Reminders", "Family", New With {.Area = "CaseManagement", .id = ViewData("FamilyID")}, Nothing) %></p>
</asp:Content>
