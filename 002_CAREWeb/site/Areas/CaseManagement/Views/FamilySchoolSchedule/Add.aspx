<%@ Page Title="School schedule" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>School schedule</h2>
    <% Html.RenderPartial("_FamilySchedule", Model) %>
</asp:Content>
