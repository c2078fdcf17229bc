<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl" %>
<%-- The income's calculation lines beside its own fields (FamilyIncomeController.SaveFamilyIncomeCalculations reads
     CalcTotalAmount<n>, CalcWeeklyHrs<n>, IncomePayPeriod<n> and IncomeDescription<n>): line 1's weekly hours, and on
     Edit the further lines (ViewData FICDetails), each under its own suffix so that saving keeps them. --%>
<p><label for="CalcWeeklyHrs1">Weekly hours (line 1)</label> <%= Html.TextBox("CalcWeeklyHrs1") %></p>
<% If ViewData("FICDetails") IsNot Nothing Then
       For Each line In ViewData("FICDetails")
           Dim n = "_" & line.ID %>
<p>Line: <%= Html.TextBox("IncomeDescription" & n, line.IncomeDescription) %> amount <%= Html.TextBox("CalcTotalAmount" & n, line.CalcTotalAmount) %>
   weekly hours <%= Html.TextBox("CalcWeeklyHrs" & n, line.CalcWeeklyHours) %> pay period <%= Html.TextBox("IncomePayPeriod" & n, line.IncomePayPeriod) %></p>
<%     Next
   End If %>
