<%@ Page Title="FENVARIO Accounting Entry" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<%-- The FENVARIO 8501/9500 accounting entry of a fiscal year, division and program group: every Section field of the
     record, posted to SaveAccounting (the indirect cost percentage as a percent). --%>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Accounting Entry</h2>
<% If Model IsNot Nothing Then %>
    <%= ViewData("ErrorSummary") %>
    <form method="post" action="<%= Url.Action("SaveAccounting", New With {.id = If(ViewData("ParentId"), Model.DivisionID)}) %>">
        <input type="hidden" name="FiscalYear" value="<%= CDate(If(ViewData("FiscalYear"), Model.FiscalYear)).ToString("MM/dd/yyyy") %>" />
        <input type="hidden" name="ProgramGroupID" value="<%= If(ViewData("ProgramGroupID"), Model.ProgramGroupID) %>" />
    <% For Each p In Model.GetType().GetProperties().Where(Function(x) x.Name.StartsWith("Section"))
           Dim v = p.GetValue(Model)
           If p.Name = "SectionIVIndirectCostsPercentage" AndAlso v IsNot Nothing Then v = CDec(v) * 100 %>
        <p><label for="<%= p.Name %>"><%= p.Name %></label> <input type="text" id="<%= p.Name %>" name="<%= p.Name %>" value="<%= Html.AttributeEncode(v) %>" /></p>
    <% Next %>
        <input type="submit" value="Save" />
    </form>
<% End If %>
</asp:Content>
