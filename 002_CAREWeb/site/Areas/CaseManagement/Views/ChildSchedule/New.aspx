<%@ Page Title="Employment" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage(Of CAREData.FamilyEmployment)" %>
<asp:Content ContentPlaceHolderID="MainContent" runat="server">
<%-- The older child schedule screen's employment form (ChildScheduleController.Create binds these fields). --%>
<h2>Employment (<%= ViewData("Mode") %>)</h2>
<form method="post" action="<%= Url.Action("Create", "ChildSchedule") %>">
<label for="familyID">familyID</label> <%= Html.TextBox("familyID") %>
<% For Each f In {"ParentType", "IndustryType", "CompanyName", "Address1", "Address2", "City", "State", "ZipCode", "StartDate", "StopDate", "Notes"} %>
<label for="<%= f %>"><%= f %></label> <%= Html.TextBox(f) %>
<% Next %>
<input type="submit" value="Save" />
</form>
<form data-call method="get" action="<%= Url.Action("CompanyLookUp", "ChildSchedule") %>"><input type="submit" value="Company look-up" /></form>
</asp:Content>
