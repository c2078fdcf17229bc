<%@ Page Title="New" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<%-- The new-record form that FamilyCompliance/Create and FamilyNOA/Create render, with a blank record, when their
     repository's New refuses (a user without the add right): the record's fields, posted again to Create for the family. --%>
<asp:Content ContentPlaceHolderID="MainContent" runat="server">
    <h2>New <%= Html.Encode(ViewContext.RouteData.Values("controller")) %></h2>
    <form method="post" action="<%= Url.Action("Create", New With {.familyID = If(ViewContext.RouteData.Values("familyID"), Request.QueryString("familyID"))}) %>">
        <% Html.RenderPartial("_Fields", Model) %>
        <input type="submit" value="Save" />
    </form>
</asp:Content>
