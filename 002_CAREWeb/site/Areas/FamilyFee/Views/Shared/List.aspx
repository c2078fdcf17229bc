<%@ Page Title="Fee lines" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Fee lines</h2>
    <%-- The lines come with the page, or from the controller's ListContent (ListContentByDateRange after ListByDateRange). --%>
    <% If Model IsNot Nothing Then
           Html.RenderPartial("ListContent", Model)
       Else
           Dim values As New RouteValueDictionary
           For Each k As String In Request.QueryString.Keys
               If k IsNot Nothing Then values(k) = Request.QueryString(k)
           Next
           Html.RenderAction(If(ViewContext.RouteData.GetRequiredString("action") = "ListByDateRange", "ListContentByDateRange", "ListContent"), values)
       End If %>
</asp:Content>
