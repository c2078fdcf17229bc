<%@ Page Title="School Track Template" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <%-- The school tracks linked to the template (parentId) and those not linked; Link moves the tracks whose ids
         are given (IDs, separated by commas) onto the template (boolLink true) or off it. --%>
    <h2><%= Html.Encode(ViewData("SetupItemDisplay")) %>: school tracks</h2>
    <%-- The tracks are listed under their own controller, so that a row's Show, Edit and Delete are the track's (not a
         template's of the same number). --%>
    <% ViewContext.RouteData.Values("controller") = "SchoolTrack" %>
    <h3>Linked</h3>
    <% Html.RenderPartial("ListContent", ViewData("Linked"), New ViewDataDictionary()) %>
    <h3>Not linked</h3>
    <% Html.RenderPartial("ListContent", ViewData("NonLinked"), New ViewDataDictionary())
       ViewContext.RouteData.Values("controller") = "SchoolTrackTemplate" %>
    <% ViewData("TemplateID") = ViewData("parentId") : ViewData("FormAction") = "Link" : Html.RenderPartial("_ActionForm") %>
    <% Html.RenderPartial("_BackLink") %>
</asp:Content>
