<%@ Page Title="Specialists" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage(Of CAREData.Family)" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <% Html.RenderPartial("_FamilyHeader", Model) %>
    <h3>Specialists</h3>
    <p><a href="<%= Url.Action("Add", "FamilySpecialist", New With {.Area = "CaseManagement", .parentId = Model.ID, .familyID = Model.ID}) %>">Add</a></p>
    <% Html.RenderAction("ListContent", "FamilySpecialist", New With {.Area = "CaseManagement", .parentId = Model.ID, .familyID = Model.ID}) %>
    <form data-call method="get" action="<%= Url.Action("SpecialistList", "FamilySpecialist", New With {.Area = "CaseManagement", .familyID = Model.ID}) %>">
        <select name="SpecialistStatus"><% For Each st In ViewData("SpecialistStatuses") %><option value="<%= st.ID %>"<%= If(st.ID = "1", " selected=""selected""", "") %>><%= Html.Encode(st.Text) %></option><% Next %></select>
        <input type="submit" value="List the specialists" />
    </form>
    <form data-call method="get" action="<%= Url.Action("FamilyPrimarySpecialist", "FamilySpecialist", New With {.Area = "CaseManagement", .familyID = Model.ID}) %>"><input type="submit" value="Primary specialist" /></form>
</asp:Content>
