<%@ Page Title="Family Notice of Action" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Family Notice of Action</h2>
    <% Html.RenderPartial("ReportCriteria", "DisplayReport ID! FirstPageOnly? isExcelExport*1:CSV") %>
    <p><%= Html.ActionLink("Sign the notice last viewed", "SignatureCriteriaForm") %></p>
</asp:Content>
