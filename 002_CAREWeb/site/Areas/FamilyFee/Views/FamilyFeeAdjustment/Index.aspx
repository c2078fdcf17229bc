<%@ Page Title="Family Fee Adjustments" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Family Fee Adjustments</h2>
    <p>Accounting closing date: <%= Html.Encode(ViewData("AccountClosingDate"))%></p>
    <% ViewData("Criteria") = "<label>Program group ID <input name=""ProgramGroupID"" /></label> <input type=""hidden"" name=""Variable"" value=""0"" /> <label>Transaction date <input name=""TransactionDate"" value=""" & Date.Today.ToString("MM/dd/yyyy") & """ /></label>" %>
    <% Html.RenderPartial("_Criteria") %>
    <p><button type="button" onclick="act('Calculate')">Calculate</button> <button type="button" onclick="show('ShowDetail')">Show</button>
       <button type="button" onclick="act('Post')">Post</button> <button type="button" onclick="act('Clear')">Clear</button>
       <button form="criteria" formmethod="post" formaction="<%= Url.Action("DisplayReport", "FamilyFeeAdjustmentReport", New With {.area = "Reports"}) %>">Print summary</button>
       <button form="criteria" formmethod="post" formaction="<%= Url.Action("PrintExceptionReport", "FamilyFeeAdjustmentReport", New With {.area = "Reports"}) %>">Print exceptions</button></p>
</asp:Content>
