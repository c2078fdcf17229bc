<%@ Page Title="Notice of action" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <%-- A notice (FamilyNOAController.Show, its edit screen): its fields posted to Update (FamilyNOAID, familyID); Delete. --%>
    <h2>Notice of action <%= Model.ID %></h2>
    <form method="post" action="<%= Url.Action("Update", New With {.FamilyNOAID = Model.ID, .familyID = ViewData("FamilyID")}) %>">
        <% Html.RenderPartial("_Fields", Model) %>
        <input type="submit" value="Save" />
    </form>
    <form data-call method="post" action="<%= Url.Action("Delete", New With {.familyID = ViewData("FamilyID"), .ID = Model.ID}) %>"><input type="submit" value="Delete" /></form>
    <p><%= Html.ActionLink("Back to the notices", "NOA", "Family", New With {.id = ViewData("FamilyID")}, Nothing) %></p>
</asp:Content>
