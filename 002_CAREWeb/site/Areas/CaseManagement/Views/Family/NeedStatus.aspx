<%@ Page Title="Need status" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage(Of CAREData.Family)" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <% Html.RenderPartial("_FamilyHeader", Model) %>
    <h3>Need status</h3>
    <p><a href="<%= Url.Action("Add", "FamilyNeedStatus", New With {.Area = "CaseManagement", .parentId = Model.ID, .familyID = Model.ID}) %>">Add</a></p>
    <% Html.RenderAction("ListContent", "FamilyNeedStatus", New With {.Area = "CaseManagement", .parentId = Model.ID, .familyID = Model.ID}) %>
    <form data-call method="get" action="<%= Url.Action("PrimaryParentNeedStatus", "FamilyNeedStatus", New With {.Area = "CaseManagement"}) %>"><%= Html.Hidden("familyId", Model.ID) %><input type="submit" value="Primary parent has a need status" /></form>
    <% If Model.FamilyNeedStatuses.Count > 0 Then %>
    <%-- An employment or a school added for a need status: the parent is the need's member, the dates as given. --%>
    <form method="get" action="<%= Url.Action("AddEmployment", "FamilyEmployment", New With {.Area = "CaseManagement"}) %>"><%= Html.Hidden("parentId", Model.ID) %>
        <select name="FamilyNeedStatusID"><% For Each n In Model.FamilyNeedStatuses %><option value="<%= n.ID %>"><%= If(n.StatusStartDate.HasValue, n.StatusStartDate.Value.ToShortDateString(), "") %> <%= Html.Encode(If(n.NeedStatus Is Nothing, "", n.NeedStatus.Name)) %></option><% Next %></select>
        <label>Start <input type="text" name="StartDate" /></label> <label>stop <input type="text" name="StopDate" /></label>
        <input type="submit" value="Add employment" /> <button type="submit" formaction="<%= Url.Action("AddSchool", "FamilySchool", New With {.Area = "CaseManagement", .familyID = Model.ID}) %>">Add school</button></form>
    <% End If %>
</asp:Content>
