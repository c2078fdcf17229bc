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
    <%-- After a save: the sizes that the record did not keep (UnSavedFFSize/UnSavedFPSize), and the notice templates that a
         first income (InitailIncome, category 05) or a changed income, size or fee type (category 01) has, which the
         notice templates form below starts on. --%>
    <% Dim isTrue = Function(key As String) CStr(ViewData(key)) = "True"
       Dim first = isTrue("InitailIncome") AndAlso CInt(If(ViewData("NOATemplateCountNewIncome"), 0)) > 0
       Dim changed = (isTrue("IncomeChanged") OrElse isTrue("FamilySizeChanged") OrElse isTrue("FeeTypeChanged")) AndAlso CInt(If(ViewData("NOATemplateCountIncomeChange"), 0)) > 0 %>
    <% If isTrue("UnSavedFFSize") Then %><p class="notification">The family size entered was not saved.</p><% End If %>
    <% If isTrue("UnSavedFPSize") Then %><p class="notification">The food program size entered was not saved.</p><% End If %>
    <% If first Then %><p class="notification">This is the family's first income: <%= ViewData("NOATemplateCountNewIncome") %> notice template(s) of a new income apply.</p><% End If %>
    <% If changed Then %><p class="notification">The family's <%= If(isTrue("IncomeChanged"), "income", If(isTrue("FamilySizeChanged"), "size", "fee type")) %> changed: <%= ViewData("NOATemplateCountIncomeChange") %> notice template(s) of an income change apply.</p><% End If %>
    <% If Model.ID > 0 Then %>
    <%-- The record's fees, food program eligibility and totals as calculated now, and the notices of its income. --%>
    <form data-call method="post" action="<%= Url.Action("CalculateFamilyFees", New With {.id = Nothing}) %>"><%= Html.Hidden("FamilyID", Model.FamilyID, New With {.id = "CalcFamilyID"}) %><%= Html.Hidden("familyIncomeFeeHistoryID", Model.ID) %>
        <label>Fee size <input type="text" name="familyFeeSize" /></label> <label>Food program size <input type="text" name="foodProgramSize" /></label> <input type="submit" value="Calculate family fees" />
        <button type="submit" data-call formaction="<%= Url.Action("CalculateFoodProgramEligibility", New With {.id = Nothing}) %>">Food program eligibility</button>
        <button type="submit" data-call formaction="<%= Url.Action("CalculateIncomeTotals", New With {.id = Nothing}) %>">Income totals</button></form>
    <form data-call method="get" action="<%= Url.Action("NOATemplateSelection", New With {.id = Nothing}) %>"><%= Html.Hidden("familyID", Model.FamilyID, New With {.id = "NOAFamilyID"}) %><%= Html.Hidden("NewIncomeRecord", If(first, "True", "False")) %>
        <label>EffectiveDate <input type="text" name="EffectiveDate" value="<%= If(Model.EffectiveDate = Date.MinValue, "", Model.EffectiveDate.ToShortDateString()) %>" data-required="data-required" /></label> <label>NOACategoryCode <input type="text" name="NOACategoryCode" value="<%= If(first, "05", If(changed, "01", "")) %>" /></label>
        <label>GenerateNOAOption <input type="text" name="GenerateNOAOption" value="1" data-required="data-required" /></label> <input type="submit" value="Notice templates" />
        <button type="submit" data-call formaction="<%= Url.Action("NOATemplateCount", New With {.id = Nothing}) %>">Template count</button></form>
    <p><a href="<%= Url.Action("DisplayReport2", "IncomeCalculationSheetReport", New With {.Area = "Reports", .incomeFeeID = Model.ID}) %>" target="_blank">Income calculation sheet</a></p><% End If %>
    <p><a href="<%= Url.Action("IncomeFee", "Family", New With {.id = Model.FamilyID}) %>">Back to income and fees</a></p>
</asp:Content>
