<%@ Page Title="Copy" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <%-- The source schedule that CopyRMRCriteria set, and the destination, sent to CopyRMR. --%>
    <h2><%= Html.Encode(ViewData("SetupItemDisplay")) %>: copy</h2>
    <% ViewData("FormAction") = "CopyRMR" : Html.RenderPartial("_ActionForm") %>
    <% Html.RenderPartial("_BackLink") %>
</asp:Content>
