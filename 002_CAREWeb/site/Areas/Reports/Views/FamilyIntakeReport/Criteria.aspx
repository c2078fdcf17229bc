<%@ Page Title="Family Intake" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Family Intake</h2>
    <form method="post" action="<%= Url.Action("DisplayReport") %>" target="_blank">
        <p><label for="TransactionTypeID">TransactionTypeID</label> <select id="TransactionTypeID" name="TransactionTypeID"><option value="0"></option>
        <% For Each t As CAREData.IntakeTransactionType In ViewData("TransactionTypes") %><option value="<%= t.ID %>"><%= Html.Encode(t.Name) %></option><% Next %></select></p>
        <p><label for="FamilyID">FamilyID</label> <input type="text" id="FamilyID" name="FamilyID" value="<%= ViewData("FamilyID") %>" /></p>
        <% For Each f In {"ProviderID", "IntakeDate", "AuthorizationDueDate"} %>
        <p><label for="<%= f %>"><%= f %></label> <input type="text" id="<%= f %>" name="<%= f %>" /></p><% Next %>
        <% For Each f In {"TrustlinePending", "CalLearnCase"} %>
        <p><label for="<%= f %>"><%= f %></label> <input type="checkbox" id="<%= f %>" name="<%= f %>" value="true" /></p><% Next %>
        <input type="submit" value="View report" />
    </form>
</asp:Content>
