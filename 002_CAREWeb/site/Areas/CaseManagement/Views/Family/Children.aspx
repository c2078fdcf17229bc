<%@ Page Title="Children" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage(Of CAREData.Family)" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <% Html.RenderPartial("_FamilyHeader", Model) %>
    <h3>Children</h3>
    <% If ViewData("Children") IsNot Nothing Then Html.RenderPartial("_ResultRows", ViewData("Children")) %>
</asp:Content>
