<%@ Page Title="Copy" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <%-- The source schedule that CopyFeesCriteria set, and the destination, sent to CopyFeeSchedule. --%>
    <h2><%= Html.Encode(ViewData("SetupItemDisplay")) %>: copy</h2>
    <% ViewData("FormAction") = "CopyFeeSchedule" : Html.RenderPartial("_ActionForm") %>
    <% Html.RenderPartial("_BackLink") %>
</asp:Content>
