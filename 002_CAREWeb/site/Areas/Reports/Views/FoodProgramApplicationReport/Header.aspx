<%@ Page Title="Food Program Application Header" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage(Of CAREData.FoodProgramApplicationReportHeader)" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Food Program Application Header</h2>
    <%= ViewData("ErrorSummary") %>
    <form method="post" action="<%= Url.Action("SaveHeader", New With {.id = If(Model Is Nothing, 0, Model.DivisionID)}) %>">
    <% For Each f In {"CenterName", "Address", "City", "ZipCode", "PhoneNumber"} %>
        <p><label for="<%= f %>"><%= f %></label> <input type="text" id="<%= f %>" name="<%= f %>" value="<%= Html.AttributeEncode(If(Model Is Nothing, "", CStr(GetType(CAREData.FoodProgramApplicationReportHeader).GetProperty(f).GetValue(Model)))) %>" /></p>
    <% Next %>
        <input type="submit" value="Save" />
    </form>
</asp:Content>
