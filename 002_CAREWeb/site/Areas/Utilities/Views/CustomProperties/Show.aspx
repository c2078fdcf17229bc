<%@ Page Title="Property" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage(Of CAREData.ObjectControlProperty)" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Property</h2>
    <p id="property"><%= Html.Encode(If(Model.Property IsNot Nothing, Model.Property.Name, "")) %> = <%= Html.Encode(Model.Value) %></p>
    <p><%= Html.ActionLink("Edit", "Edit", New With {.ObjectControlID = ViewData("ObjectControlID"), .ObjectControlPropertyID = Model.ID}) %> |
       <%= Html.ActionLink("All properties", "List", New With {.objectControlID = ViewData("ObjectControlID")}) %></p>
</asp:Content>
