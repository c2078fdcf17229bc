<%@ Page Title="Compliance" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Compliance</h2>
    <% Html.RenderAction("ListContent", New With {.familyID = ViewData("FamilyID")}) %>
</asp:Content>
