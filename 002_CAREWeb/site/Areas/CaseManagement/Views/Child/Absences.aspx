<%@ Page Title="Child Absences" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage(Of CAREData.Child)" %>
<asp:Content ContentPlaceHolderID="MainContent" runat="server">
<% Html.RenderPartial("_Child", Model) %>
<p><a href="<%= Url.Action("Add", "ChildAbsence", New With {.childID = Model.ID}) %>">Add</a></p><% Html.RenderAction("ListContent", "ChildAbsence", New With {.childID = Model.ID}) %>
<form data-call method="post" action="<%= Url.Action("UpdateAbsCounts", "ChildAbsence", New With {.childID = Model.ID}) %>"><input type="submit" value="Absence counts" /></form>
</asp:Content>
