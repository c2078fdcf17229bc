<%@ Page Title="Service need" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage(Of CAREData.FamilyServiceNeed)" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Edit service need</h2>
    <% Html.RenderPartial("_NeedForm", Model) %>
    <form data-call method="get" action="<%= Url.Action("CopyNeed", New With {.id = Model.ID, .parentId = Model.FamilyID}) %>"><input type="submit" value="Copy the need" /></form>
    <h3>Schedules</h3>
    <p><%= Html.ActionLink("Add a schedule", "AddSchedule", "FamilyServiceNeedSchedule", New With {.parentId = Model.ID, .FamilyID = Model.FamilyID}, Nothing) %>
       <% If Model.FamilyServiceNeedSchedules.Count = 0 Then %> | <%= Html.ActionLink("Add the new need's first schedule", "AddNewNeedSchedule", "FamilyServiceNeedSchedule", New With {.parentId = Model.ID, .FamilyID = Model.FamilyID}, Nothing) %><% End If %></p>
    <% Html.RenderAction("ListContent", "FamilyServiceNeedSchedule", New With {.parentId = Model.ID}) %>
    <form method="get" action="<%= Url.Action("EditSchedule", "FamilyServiceNeedSchedule", New With {.parentId = Model.ID}) %>">
        <select name="id"><% For Each s In Model.FamilyServiceNeedSchedules %><option value="<%= s.ID %>"><%= s.EffectiveDate.ToShortDateString() %></option><% Next %></select>
        <input type="submit" value="Edit the schedule" />
    </form>
    <% Html.RenderPartial("_BackLink") %>
</asp:Content>
