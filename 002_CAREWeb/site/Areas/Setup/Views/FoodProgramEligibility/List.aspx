<%@ Page Title="List" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <%-- The income scale of an effective date (ListByEffectiveDate), listed in place by ListContentByEffectiveDate, with
         a row added to it (AddEligibility). List shows ListContent, as the shared List view does. --%>
    <% Dim byDate = CStr(ViewContext.RouteData.Values("action")) = "ListByEffectiveDate"
       Dim scale = New With {.EffectiveDate = ViewData("EffectiveDate"), .IsNew = ViewData("IsNew"), .parentId = ViewData("parentId")} %>
    <h2><%= Html.Encode(ViewData("SetupItemDisplay")) %></h2>
    <p><a href="<%= If(byDate, Url.Action("AddEligibility", scale), Url.Action("Add", New With {.parentId = ViewData("parentId")})) %>">Add</a></p>
    <% If byDate Then
           Html.RenderAction("ListContentByEffectiveDate", scale)
       Else
           Html.RenderAction("ListContent", New With {.parentId = ViewData("parentId")})
       End If %>
</asp:Content>
