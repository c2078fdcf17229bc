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
    <% If Model.ID > 0 Then %><p><a href="<%= Url.Action("DisplayReport2", "IncomeCalculationSheetReport", New With {.Area = "Reports", .incomeFeeID = Model.ID}) %>" target="_blank">Income calculation sheet</a></p><% End If %>
    <p><a href="<%= Url.Action("IncomeFee", "Family", New With {.id = Model.FamilyID}) %>">Back to income and fees</a></p>
</asp:Content>
