<%@ Page Title="Signature" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Signature</h2>
    <%-- The signature image (base64) of the certificate or 9600 application, saved by the controller's SaveSignature. --%>
    <form data-call method="post" action="<%= Url.Action("SaveSignature") %>">
    <input type="hidden" name="ReportID" value="<%= ViewData("ReportID") %>" />
    <p>Signed by <%= Html.Encode(ViewData("UserName")) %></p>
    <p><label for="Signature">Signature</label> <textarea id="Signature" name="Signature"></textarea></p>
    <input type="submit" value="Save signature" />
    </form>
</asp:Content>
