<%@ Page Title="CDD-801A Header" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage(Of CAREData.CDD801AReportHeader)" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>CDD-801A Header</h2>
    <form method="post" action="<%= Url.Action("SaveHeader") %>">
    <input type="hidden" name="DivisionID" value="<%= Model.DivisionID %>" />
    <p><label for="VendorNumber">VendorNumber</label> <input type="text" id="VendorNumber" name="VendorNumber" value="<%= Html.AttributeEncode(Model.VendorNumber) %>" /></p>
    <input type="submit" value="Save" />
    </form>
</asp:Content>
