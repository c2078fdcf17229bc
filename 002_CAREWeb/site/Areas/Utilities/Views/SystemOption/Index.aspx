<%@ Page Title="System options" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>System options</h2>
    <ul>
    <% For Each c As KeyValuePair(Of String, String) In ViewData("OptionCategories") %>
        <li><%= Html.ActionLink(c.Value, "OptionData", New With {.optionCategory = c.Key}) %></li>
    <% Next %>
    </ul>
</asp:Content>
