<%@ Page Title="Child" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage(Of CAREData.Child)" %>
<asp:Content ContentPlaceHolderID="MainContent" runat="server">
<% Html.RenderPartial("_Child", Model) %>
<p>Family <%= ViewData("FamilyID") %>: <%= Html.Encode(ViewData("FamilyName")) %></p>
<form method="post" action="<%= Url.Action("Update", "Child", New With {.id = Model.ID}) %>"<% Html.RenderPartial("_ChildChecks", Model.ID) %>>
    <%= Html.Hidden("FamilyID", Model.FamilyID) %>
    <% Html.RenderPartial("_ChildFields", Model) %>
    <input type="submit" value="Save" />
</form>
<form method="post" action="<%= Url.Action("Delete", "Child", New With {.id = Model.ID}) %>"><input type="submit" value="Delete" /></form>
<form data-call method="get" action="<%= Url.Action("ViewUpdateActivity", New With {.lngID = Model.ID}) %>"><input type="submit" value="History" /></form>
</asp:Content>
