<%@ Page Title="Clear payment queue locks" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Clear provider payment queue locks</h2>
    <form data-call method="post" action="<%= Url.Action("ClearPPQLocks") %>">
        <input type="submit" value="Clear locks" />
    </form>
</asp:Content>
