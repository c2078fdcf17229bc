<%@ Page Title="Child Immunization" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage(Of CAREData.Child)" %>
<asp:Content ContentPlaceHolderID="MainContent" runat="server">
<% Html.RenderPartial("_Child", Model) %>
<% Html.RenderAction("List", "ChildImmunization", New With {.parentId = Model.ID}) %>
</asp:Content>
