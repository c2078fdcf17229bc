<%@ Page Title="Child CD9608" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage(Of CAREData.Child)" %>
<asp:Content ContentPlaceHolderID="MainContent" runat="server">
<% Html.RenderPartial("_Child", Model) %>
<% Dim reasons = New SelectList(If(ViewData("CD9608ReasonForRemainingInSubsidizedCareID"), New List(Of Object)), "ID", "Name", Model.CD9608ReasonForRemainingInSubsidizedCare) %>
<form method="post" action="<%= Url.Action("UpdateCD9608", "Child", New With {.id = Model.ID}) %>">
CD9608OnFile <%= Html.CheckBox("CD9608OnFile", Model.CD9608OnFile) %><br />
CD9608Transfer <%= Html.DropDownList("CD9608Transfer", New SelectList(If(ViewData("CD9608TransferID"), New List(Of SelectListItem)), "Value", "Text", Model.CD9608Transfer)) %><br />
CD9608TransferDate <%= Html.TextBox("CD9608TransferDate", Model.CD9608TransferDate) %><br />
CD9608EstimatedMonthlySavings <%= Html.TextBox("CD9608EstimatedMonthlySavings", Model.CD9608EstimatedMonthlySavings) %><br />
CD9608ReasonForRemainingInSubsidizedCare <%= Html.DropDownList("CD9608ReasonForRemainingInSubsidizedCare", reasons, "") %><br />
<input type="submit" value="Save" /></form>
</asp:Content>
