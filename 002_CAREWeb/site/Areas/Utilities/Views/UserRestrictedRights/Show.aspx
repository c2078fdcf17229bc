<%@ Page Title="Restricted right" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage(Of CAREData.UserRestrictedRightsItem)" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Restricted right</h2>
    <p id="right"><%= If(Model.ObjectTypeID = 0, "Family", "Provider") %> <%= Model.ID %>: View <%= Model.CanView %>, Add <%= Model.CanAdd %>,
       Edit <%= Model.CanEdit %>, Delete <%= Model.CanDelete %>. <%= Html.Encode(Model.Notes) %></p>
    <p><%= Html.ActionLink("Edit", "RightsEdit", New With {.UserID = ViewData("UserID"), .ObjectTypeID = Model.ObjectTypeID, .ID = Model.ID}) %> |
       <%= Html.ActionLink("All restricted rights", "RightsList", New With {.UserID = ViewData("UserID")}) %></p>
</asp:Content>
