<%@ Page Title="CD-9608B Header" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage(Of CAREData.CD9608BReportHeader)" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>CD-9608B Header</h2>
    <p><%= Html.Encode(ViewData("ErrorSummary")) %></p>
    <form method="post" action="<%= Url.Action("SaveHeader", New With {.id = Model.DivisionID}) %>">
    <p>Agency: <%= Html.Encode(Model.AgencyName) %></p>
    <% For Each f In {"VendorNumber", "AgencyContact", "TelephoneNumber"} %>
    <p><label for="<%= f %>"><%= f %></label> <input type="text" id="<%= f %>" name="<%= f %>" value="<%= Html.AttributeEncode(Model.GetType().GetProperty(f).GetValue(Model)) %>" /></p>
    <% Next %>
    <input type="submit" value="Save" />
    </form>
</asp:Content>
