<%@ Page Title="Delete checks" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Delete checks</h2>
    <form data-call method="post" action="<%= Url.Action("Delete") %>">
        <label>Check number from <input type="text" name="startNum" /></label> <label>to <input type="text" name="stopNum" /></label>
        <input type="submit" value="Delete" />
    </form>
</asp:Content>
