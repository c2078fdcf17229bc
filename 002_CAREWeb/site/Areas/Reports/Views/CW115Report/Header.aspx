<%@ Page Title="CW-115 Header" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage(Of CAREData.CW115ReportHeader)" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>CW-115 Header</h2>
    <p><%= Html.Encode(ViewData("ErrorSummary")) %></p>
    <form method="post" action="<%= Url.Action("SaveHeader", New With {.id = Model.DivisionID}) %>">
    <% For Each f In {"ContactPerson", "Title", "PhoneNumber", "Extension", "FaxNumber", "EMail", "CountyName", "Code", "HeaderDate"} %>
    <p><label for="<%= f %>"><%= f %></label> <input type="text" id="<%= f %>" name="<%= f %>" value="<%= Html.AttributeEncode(Model.GetType().GetProperty(f).GetValue(Model)) %>" /></p>
    <% Next %>
    <input type="submit" value="Save" />
    </form>
</asp:Content>
