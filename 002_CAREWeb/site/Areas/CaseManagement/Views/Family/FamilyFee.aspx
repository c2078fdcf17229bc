<%@ Page Title="Family fee" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage(Of CAREData.Family)" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <% Html.RenderPartial("_FamilyHeader", Model) %>
    <h3>Family fee</h3>
    <form method="post" action="<%= Url.Action("UpdateFamilyFee", "Family", New With {.Area = "CaseManagement", .id = Model.ID}) %>">
        Payment plan date <%= Html.TextBox("PaymentPlanDate", If(Model.PaymentPlanDate.HasValue, Model.PaymentPlanDate.Value.ToShortDateString(), "")) %>
        <input type="submit" value="Save" />
    </form>
    <form data-call method="get" action="<%= Url.Action("ProjectedFees", "Family", New With {.Area = "CaseManagement"}) %>"><%= Html.Hidden("FamilyID", Model.ID) %><input type="submit" value="Projected fees" /></form>
    <form data-call method="get" action="<%= Url.Action("FamilyFeeProjectionResult", "Family", New With {.Area = "CaseManagement"}) %>"><%= Html.Hidden("FamilyID", Model.ID) %><%= Html.Hidden("CalledByNOA", 0) %>
        <label>Effective date <input type="text" name="EffectiveDate" data-required="data-required" /></label> <input type="submit" value="Fee projection" /></form>
    <p>Total balance <%= ViewData("TotalBalance") %>; payment plan balance <%= ViewData("PPTotalBalance") %>; over 30 days <%= ViewData("OverDue30Days") %></p>
    <% For Each key In New String() {"FeeList", "FullFees", "Invoices"} %>
    <h4><%= key %></h4>
    <% If ViewData(key) IsNot Nothing Then Html.RenderPartial("_ResultRows", ViewData(key)) %>
    <% Next %>
</asp:Content>
