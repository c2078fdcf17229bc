<%@ Page Title="New fee line" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>New fee line</h2>
    <%= Html.ValidationSummary() %>
    <%-- Create binds the line's own property names (TryUpdateModel), for the family given. --%>
    <form method="post" action="<%= Url.Action("Create") %>">
        <input type="hidden" name="familyID" value="<%= If(ViewData("FamilyID"), Model.FamilyID) %>" />
        <% For Each f In {"ChildID", "ProgramID", "ProviderID", "StartDate", "StopDate", "CareTimeID", "RateTypeID", "Rate", "Units", "Total"} %>
        <label><%= f %> <input name="<%= f %>" value="<%= Request(f) %>" /></label>
        <% Next %>
        <% ' A ledger line (the history's) is of one of the transaction types, which Create binds and the repository leaves as given.
           If TypeOf Model Is CAREData.FamilyFeeHistoryItem Then %><label>TransactionTypeID <input name="TransactionTypeID" value="<%= Request("TransactionTypeID") %>" data-required="data-required" /></label><% End If %>
        <input type="submit" value="Add" />
    </form>
</asp:Content>
