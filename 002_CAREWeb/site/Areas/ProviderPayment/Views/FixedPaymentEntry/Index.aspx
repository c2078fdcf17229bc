<%@ Page Title="Fixed Payment Entry" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Fixed Payment Entry</h2>
    <% If ViewData("ControlNumber") IsNot Nothing AndAlso ViewData("RequiredFieldsEntered") = True Then %>
    <p class="notice">Submitted under control number <%= Html.Encode(ViewData("ControlNumber")) %>.</p>
    <% End If %>
    <% Dim fields = Sub() %>
        <label>Provider ID <input type="text" name="ProviderID" value="<%= Html.AttributeEncode(ViewData("ProviderID")) %>" /></label>
        <label>Child ID <input type="text" name="ChildID" /></label>
        <label>Start date <input type="text" name="StartDate" value="<%= CDate(ViewData("StartDate")).ToShortDateString() %>" /></label>
        <label>Stop date <input type="text" name="StopDate" value="<%= CDate(ViewData("StopDate")).ToShortDateString() %>" /></label>
    <% End Sub %>
    <form data-call method="post" action="<%= Url.Action("CalculatePayment") %>"><% fields() %><input type="submit" value="Calculate" /></form>
    <form method="get" action="<%= Url.Action("ShowDetail") %>"><% fields() %><input type="submit" value="Show payments" /></form>
    <form data-call method="post" action="<%= Url.Action("CheckDuplicatePayment") %>"><% fields() %><input type="submit" value="Check for duplicates" /></form>
    <form method="post" action="<%= Url.Action("SubmitPayments") %>">
        <% fields() %>
        <label>Control number <input type="text" name="ControlNumber" /></label>
        <input type="submit" value="Submit" />
    </form>
    <p><%= Html.ActionLink("Clear", "Clear") %></p>
</asp:Content>
