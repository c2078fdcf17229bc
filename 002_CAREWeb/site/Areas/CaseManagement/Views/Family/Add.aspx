<%@ Page Title="Add family" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage(Of CAREData.Family)" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Add family</h2>
    <%= Html.ValidationSummary() %>
    <% Html.RenderPartial("_ValidationErrors") %>
    <form method="post" action="<%= Url.Action("Create", "Family", New With {.Area = "CaseManagement"}) %>" data-checks='[{"url":"<%= Url.Action("CheckForDuplicateSSN", "Family", New With {.Area = "CaseManagement"}) %>","get":true,"flag":"isDuplicate","with":{"FamilySSN":"PrimarySSN"}}]'>
        <% Html.RenderPartial("_ParentInformation", Model) %>
        <input type="submit" value="Save" />
    </form>
</asp:Content>
