<%@ Page Title="Add income and fee" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage(Of CAREData.FamilyIncomeFeeHistory)" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Add income and fee</h2>
    <% Html.RenderPartial("_IncomeFeeForm", Model) %>
</asp:Content>
