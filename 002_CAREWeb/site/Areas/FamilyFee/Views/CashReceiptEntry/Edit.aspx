<%@ Page Title="Edit receipt line" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage(Of CAREData.CashReceiptEntry)" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Edit receipt line</h2>
    <form method="post" action="<%= Url.Action("Update") %>">
        <input type="hidden" name="cashReceiptEntryID" value="<%= Model.ID %>" />
        <label>Description <input name="Description" value="<%= Html.AttributeEncode(Model.Description) %>" /></label>
        <label>Amount applied <input name="AppliedAmount" value="<%= Model.AppliedAmount %>" /></label>
        <input type="submit" value="Save" />
    </form>
</asp:Content>
