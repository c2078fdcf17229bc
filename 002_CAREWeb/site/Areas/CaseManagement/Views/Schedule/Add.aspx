<%@ Page Title="New schedule" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage(Of CAREData.Schedule)" %>
<asp:Content ContentPlaceHolderID="MainContent" runat="server">
<% Dim child = TryCast(ViewData("Child"), CAREData.Child) %>
<h2>New schedule<%= If(child Is Nothing OrElse child.ID = 0, "", " for child " & child.ID & ": " & Html.Encode(child.FirstName & " " & child.LastName)) %></h2>
<% If Model.ChildID = 0 AndAlso child IsNot Nothing Then Model.ChildID = child.ID %>
<form method="post" action="<%= Url.Action("Create", "Schedule") %>" data-checks='[{"url":"<%= Url.Action("ValidateInactiveProvider") %>","get":true,"with":{"IsCopy":"=0"},"flag":"invalidPvMsg","says":"invalidPvMsg"},{"url":"<%= Url.Action("MaximumEnrollmentCheck") %>","get":true,"flag":"MaxProvider","message":"The provider is at its maximum enrollment."},{"url":"<%= Url.Action("MaximumEnrollmentCheck") %>","get":true,"flag":"MaxClassroom","message":"The classroom is at its maximum enrollment."},{"url":"<%= Url.Action("AttendanceHistoryDateConflict") %>","get":true,"with":{"CheckOption":"=0"},"flag":"result","message":"The child has attendance with the provider outside the schedule&#39;s dates."},{"url":"<%= Url.Action("ValidateProvider", "Provider", New With {.id = Nothing}) %>","get":true,"with":{"id":"ProviderID"},"flag":"pvHasType","ok":true,"message":"The provider is not found or has no provider type."}]'>
    <% Html.RenderPartial("_ScheduleFields", Model) %>
    <% Html.RenderPartial("_ProviderData") %>
    <input type="submit" value="Save" />
</form>
<form data-call method="get" action="<%= Url.Action("GenerateNOAOption_NewSchedule", "Schedule") %>"><input type="submit" value="NOA option for a new schedule" /></form>
</asp:Content>
