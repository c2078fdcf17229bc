<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl" %>
<% Html.RenderPartial("~/Areas/CaseManagement/Views/FamilyNOA/_ActionForm.ascx", Model) %>
<%-- The notice's referrals (FamilyNOA_DALLAFEN_TALREVAN_ST109, listed and added under the notice). --%>
<p><%= Html.ActionLink("Referrals", "List", "FamilyNOA_DALLAFEN_TALREVAN_ST109", New With {.parentId = ViewData("FamilyNOAID")}, Nothing) %> |
   <%= Html.ActionLink("Add a referral", "Add", "FamilyNOA_DALLAFEN_TALREVAN_ST109", New With {.parentId = ViewData("FamilyNOAID")}, Nothing) %></p>
