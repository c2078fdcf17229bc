<%@ Page Title="Signature" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Signature</h2>
    <p>Signed by <%= Html.Encode(ViewData("UserName")) %></p>
    <form data-call method="post" action="<%= Url.Action("SaveSignature") %>">
        <%= Html.AntiForgeryToken() %>
        <input type="hidden" name="ReportID" value="<%= ViewData("UserID") %>" />
        <p><label for="Signature">Signature</label> <%= Html.TextArea("Signature", "", 4, 60, Nothing) %></p>
        <input type="submit" value="Save signature" />
    </form>
</asp:Content>
