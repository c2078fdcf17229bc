<%@ Page Title="Payment plans" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage(Of CAREData.Family)" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <% Html.RenderPartial("_FamilyHeader", Model) %>
    <h3>Payment plans</h3>
    <p><a href="<%= Url.Action("Add", "FamilyPaymentPlan", New With {.Area = "CaseManagement", .parentId = Model.ID, .familyID = Model.ID}) %>">Add</a></p>
    <% Html.RenderAction("ListContent", "FamilyPaymentPlan", New With {.Area = "CaseManagement", .parentId = Model.ID, .familyID = Model.ID}) %>
    <form method="get" action="<%= Url.Action("Show", "FamilyPaymentPlan", New With {.Area = "CaseManagement"}) %>">
        <p><label for="PaymentPlanID">Plan</label> <input type="text" id="PaymentPlanID" name="PaymentPlanID" />
           <label for="PlanDetail">its invoices</label> <select id="PlanDetail" data-fill="<%= Url.Action("RequeryPaymentPlanDetail", "FamilyPaymentPlan", New With {.Area = "CaseManagement"}) %>" data-get="data-get" data-on="PaymentPlanID" data-key="detail"></select></p>
    </form>
</asp:Content>
