<%@ Page Title="Child Race" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage(Of CAREData.Child)" %>
<asp:Content ContentPlaceHolderID="MainContent" runat="server">
<% Html.RenderPartial("_Child", Model) %>
<p><a href="<%= Url.Action("Add", "ChildRace", New With {.parentId = Model.ID}) %>">Add</a></p><% Html.RenderAction("ListContent", "ChildRace", New With {.parentId = Model.ID}) %>
<%-- A race chosen from the races' list (ViewData "Races") is added through ChildRace's Create. --%>
<form method="post" action="<%= Url.Action("Create", "ChildRace", New With {.parentId = Model.ID}) %>"><%= Html.Hidden("ChildID", Model.ID) %>
    <label for="RaceID">Race</label> <%= Html.DropDownList("RaceID", New SelectList(If(TryCast(ViewData("Races"), IEnumerable), New List(Of Object)), "ID", "Name"), "") %> <input type="submit" value="Add race" /></form>
</asp:Content>
