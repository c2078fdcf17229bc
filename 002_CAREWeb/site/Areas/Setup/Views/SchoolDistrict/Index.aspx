<%@ Page Title="School District" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <%-- School districts: search, the chosen district (?id=) with its schools and vacations, a new one, and the list. --%>
    <% Dim id = CInt(ViewData("DistrictID")) %>
    <h2><%= Html.Encode(ViewData("SetupItemDisplay")) %></h2>
    <% Html.RenderPartial("_Search") %>
    <% If id = 0 Then Html.RenderPartial("_Criteria") Else Html.RenderAction("Criteria", New With {.id = id}) %>
    <% If id <> 0 Then Html.RenderAction("SchoolAndVacationList", New With {.parentId = id, .id = Nothing}) %>
    <% Html.RenderAction("ListContent") %>
</asp:Content>
