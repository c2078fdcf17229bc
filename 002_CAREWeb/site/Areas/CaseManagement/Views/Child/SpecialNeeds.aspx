<%@ Page Title="Child SpecialNeeds" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage(Of CAREData.Child)" %>
<asp:Content ContentPlaceHolderID="MainContent" runat="server">
<% Html.RenderPartial("_Child", Model) %>
<% Html.RenderAction("List", "ChildSpecialNeed", New With {.childID = Model.ID}) %>
</asp:Content>
