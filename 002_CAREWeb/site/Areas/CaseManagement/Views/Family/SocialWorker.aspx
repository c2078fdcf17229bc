<%@ Page Title="Social worker" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <% Dim fam = TryCast(Model, CAREData.Family) %>
    <% If fam IsNot Nothing Then Html.RenderPartial("_FamilyHeader", fam) %>
    <h3>Social worker</h3>
    <% Html.RenderPartial("_ValidationErrors") %>
    <form method="post" action="<%= Url.Action("UpdateSocialWorker", "Family", New With {.Area = "CaseManagement", .id = Url.RequestContext.RouteData.Values("id")}) %>">
        <% ViewData("Fields") = New String() {"Name", "FileNo", "Region", "State", "Phone", "Extension", "ExpirationDate", "DCFS", "FosterCare"} %>
        <% Html.RenderPartial("_Fields", ViewData("FamilySocialWorker")) %>
        <input type="submit" value="Save" />
    </form>
</asp:Content>
