<%@ Page Title="Transfer" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage(Of CAREData.Family)" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <% Html.RenderPartial("_FamilyHeader", Model) %>
    <h3>Transfers</h3>
    <% If ViewData("lstTransferChildren") IsNot Nothing Then Html.RenderPartial("_ResultRows", ViewData("lstTransferChildren")) %>
</asp:Content>
