<%@ Page Title="Provider Classroom" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage(Of CAREData.Provider)" %>
<asp:Content ContentPlaceHolderID="MainContent" runat="server">
<% Html.RenderPartial("_Provider", Model) %>
<% Html.RenderAction("List", "ProviderClassroom", New With {.parentId = Model.ID}) %>
</asp:Content>
