<%@ Page Title="Projection Status" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Projection Status</h2>
    <p><a href="<%= Url.Action("ProjectionStatus_CheckStatus") %>">Records processed</a> | <a href="<%= Url.Action("ProjectionProcessCancel") %>">Cancel</a></p>
</asp:Content>
