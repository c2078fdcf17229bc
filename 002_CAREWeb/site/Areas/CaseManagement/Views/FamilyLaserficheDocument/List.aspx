<%@ Page Title="Documents" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Documents</h2>
    <% If ViewData("query") IsNot Nothing Then
           Html.RenderAction("ListContentBySearchQuery", New With {.parentId = ViewData("parentId"), .query = String.Join(",", DirectCast(ViewData("query"), String()))})
       Else
           Html.RenderAction("ListContent", New With {.familyID = ViewData("FamilyID")})
       End If %>
</asp:Content>
