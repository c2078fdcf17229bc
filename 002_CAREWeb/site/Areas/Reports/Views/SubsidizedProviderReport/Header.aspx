<%@ Page Title="Subsidized Provider Header" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage(Of CAREData.SubsidizedProviderReportHeader)" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Subsidized Provider Header</h2>
    <p><%= Html.Encode(ViewData("ErrorSummary")) %></p>
    <form method="post" action="<%= Url.Action("SaveHeader", New With {.id = ViewData("DivisionID")}) %>">
    <p>Division: <%= Html.Encode(ViewData("DivisionName")) %></p>
    <input type="hidden" name="DivisionID" value="<%= Html.AttributeEncode(ViewData("DivisionID")) %>" />
    <p><label for="VendorNumber">VendorNumber</label> <input type="text" id="VendorNumber" name="VendorNumber" value="<%= Html.AttributeEncode(Model.VendorNumber) %>" /></p>
    <input type="submit" value="Save" />
    </form>
</asp:Content>
