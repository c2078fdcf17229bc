<%@ Page Title="FENVARIO Header" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<%-- The FENVARIO 8501/9500 reports' header (a division and program group's agency, county, vendor, analyst and contract),
     posted to the controller's SaveHeader; the other reports with a header have their own view. --%>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Report Header</h2>
    <%= ViewData("ErrorSummary") %>
    <form method="post" action="<%= Url.Action("SaveHeader", New With {.id = If(Model Is Nothing, 0, Model.DivisionID)}) %>">
        <input type="hidden" name="ProgramGroupID" value="<%= If(Model Is Nothing, ViewData("ProgramGroupID"), Model.ProgramGroupID) %>" />
    <% For Each f In {"AgencyName", "County", "VendorCode", "FENVARIOAnalyst", "ContractNumber"} %>
        <p><label for="<%= f %>"><%= f %></label> <input type="text" id="<%= f %>" name="<%= f %>" value="<%= Html.AttributeEncode(If(Model Is Nothing, "", CStr(Model.GetType().GetProperty(f).GetValue(Model)))) %>" /></p>
    <% Next %>
        <input type="submit" value="Save" />
    </form>
</asp:Content>
