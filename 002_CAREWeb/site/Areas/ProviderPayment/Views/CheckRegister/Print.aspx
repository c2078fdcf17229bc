<%@ Page Title="Check register report" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Check register report</h2>
    <form method="post" action="<%= Url.Action("DisplayReport", "CheckRegisterReport", New With {.Area = "Reports"}) %>">
        <label>Division <input type="text" name="DivisionID" value="0" /></label>
        <label>Bank account <input type="text" name="BankAccountID" /></label>
        <label>Check date from <input type="text" name="CheckDateFrom" /></label> <label>to <input type="text" name="CheckDateTo" /></label>
        <label>Check number from <input type="text" name="CheckNumberFrom" /></label> <label>to <input type="text" name="CheckNumberTo" /></label>
        <input type="hidden" name="DataSource" value="1" />
        <input type="submit" value="Print" />
    </form>
</asp:Content>
