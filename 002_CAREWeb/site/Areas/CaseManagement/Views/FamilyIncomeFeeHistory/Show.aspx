<%@ Page Title="Income and fee" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage(Of CAREData.FamilyIncomeFeeHistory)" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <%-- Show is the record's edit form (Mode EditIncome), with its calculated fees and food program eligibility and its
         income records (FamilyIncomeController under this record). --%>
    <h2>Income and fee</h2>
    <% Html.RenderPartial("_IncomeFeeForm", Model)
       Dim fees = ViewData("FamilyFees"), food = ViewData("FoodProgramEligibility") %>
    <% If fees IsNot Nothing Then %><p>Income total <%= fees.IncomeTotal %>, full-time fee <%= fees.FTFee %>, part-time fee <%= fees.PTFee %>, rank <%= fees.Rank %>, percentile <%= fees.Percentile %></p><% End If %>
    <% If food IsNot Nothing Then %><p>Food program: <%= Html.Encode(food.Eligibility) %> (income <%= food.IncomeTotal %>)</p><% End If %>
    <h3>Income</h3>
    <% If Model.ID > 0 Then %>
    <p><a href="<%= Url.Action("Add", "FamilyIncome", New With {.parentId = Model.ID}) %>">Add income</a></p>
    <% Html.RenderAction("ListContent", "FamilyIncome", New With {.parentId = Model.ID}) %>
    <% End If %>
    <% If Model.ID > 0 Then %>
    <%-- The record's fees, food program eligibility and totals as calculated now, and the notices of its income. --%>
    <form data-call method="post" action="<%= Url.Action("CalculateFamilyFees", New With {.id = CType(Nothing, Object)}) %>"><%= Html.Hidden("FamilyID", Model.FamilyID, New With {.id = "CalcFamilyID"}) %><%= Html.Hidden("familyIncomeFeeHistoryID", Model.ID) %>
        <label>Fee size <input type="text" name="familyFeeSize" /></label> <label>Food program size <input type="text" name="foodProgramSize" /></label> <input type="submit" value="Calculate family fees" />
        <button type="submit" data-call formaction="<%= Url.Action("CalculateFoodProgramEligibility", New With {.id = CType(Nothing, Object)}) %>">Food program eligibility</button>
        <button type="submit" data-call formaction="<%= Url.Action("CalculateIncomeTotals", New With {.id = CType(Nothing, Object)}) %>">Income totals</button></form>
    <form data-call method="get" action="<%= Url.Action("NOATemplateSelection", New With {.id = CType(Nothing, Object)}) %>"><%= Html.Hidden("familyID", Model.FamilyID, New With {.id = "NOAFamilyID"}) %><%= Html.Hidden("NewIncomeRecord", "False") %>
        <label>EffectiveDate <input type="text" name="EffectiveDate" value="<%= If(Model.EffectiveDate = Date.MinValue, "", Model.EffectiveDate.ToShortDateString()) %>" data-required="data-required" /></label> <label>NOACategoryCode <input type="text" name="NOACategoryCode" /></label>
        <label>GenerateNOAOption <input type="text" name="GenerateNOAOption" value="1" data-required="data-required" /></label> <input type="submit" value="Notice templates" />
        <button type="submit" data-call formaction="<%= Url.Action("NOATemplateCount", New With {.id = CType(Nothing, Object)}) %>">Template count</button></form>
    <p><a href="<%= Url.Action("DisplayReport2", "IncomeCalculationSheetReport", New With {.Area = "Reports", .incomeFeeID = Model.ID}) %>" target="_blank">Income calculation sheet</a></p><% End If %>
    <p><a href="<%= Url.Action("IncomeFee", "Family", New With {.id = Model.FamilyID}) %>">Back to income and fees</a></p>
</asp:Content>
