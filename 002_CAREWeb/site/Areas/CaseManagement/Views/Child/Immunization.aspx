<%@ Page Title="Child Immunization" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage(Of CAREData.Child)" %>
<asp:Content ContentPlaceHolderID="MainContent" runat="server">
<% Html.RenderPartial("_Child", Model) %>
<p><a href="<%= Url.Action("Add", "ChildImmunization", New With {.parentId = Model.ID}) %>">Add</a></p><% Html.RenderAction("ListContent", "ChildImmunization", New With {.parentId = Model.ID}) %>
<form data-call method="post" action="<%= Url.Action("UpdateImmunization", "ChildImmunization", New With {.parentId = Model.ID}) %>"><input type="hidden" name="ID" value="0" /><%= Html.Hidden("ChildID", Model.ID) %>
<% For Each f In {"ImmunizationCode", "ImmunizationDate", "ExemptStopDate", "ExemptReasonID", "ExemptReasonText"} %><label for="<%= f %>"><%= f %></label> <%= Html.TextBox(f) %> <% Next %>
<input type="submit" value="Save immunization" /></form>
</asp:Content>
