<%@ Page Title="Add payment plan" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Add payment plan</h2>
    <% Html.RenderPartial("_PaymentPlanForm", Model) %>
</asp:Content>
