<%@ Page Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ContentPlaceHolderID="MainContent" runat="server"><% Model.ProviderID = ViewData("ProviderID") ' the provider the Add is for (the controller's ViewData)
   Html.RenderPartial("_ComplianceForm", Model) %></asp:Content>
