<%@ Page Title="Security right" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage(Of CAREData.SecurityRight)" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Security right</h2>
    <% If Model IsNot Nothing AndAlso Model.ID <> 0 Then %>
    <p id="right">Object <%= Model.ObjectID %>, group <%= Model.GroupID %>: View <%= Model.CanView %>, Add <%= Model.CanAdd %>, Edit <%= Model.CanEdit %>, Delete <%= Model.CanDelete %>
       (<%= Html.Encode(ViewData("propertyType")) %> changed)</p>
    <% End If %>
    <p><%= Html.ActionLink("Back to Security", "Index") %></p>
</asp:Content>
