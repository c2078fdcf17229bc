<%@ Page Title="Family Fee Adjustments" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Family Fee Adjustments</h2>
    <% Html.RenderPartial("_AccountClosingDate") %>
    <% ViewData("Criteria") = "<label>Program group ID <input name=""ProgramGroupID"" /></label> <input type=""hidden"" name=""Variable"" value=""0"" /> <label>Transaction date <input name=""TransactionDate"" value=""" & Date.Today.ToString("MM/dd/yyyy") & """ /></label>" %>
    <% Html.RenderPartial("_Criteria") %>
    <p><button form="criteria" data-call formmethod="post" formaction="<%= Url.Action("Calculate") %>">Calculate</button> <button form="criteria" data-call formaction="<%= Url.Action("ShowDetail") %>">Show</button>
       <button form="criteria" data-call formmethod="post" formaction="<%= Url.Action("Post") %>">Post</button> <button form="criteria" data-call formmethod="post" formaction="<%= Url.Action("Clear") %>">Clear</button>
       <button form="criteria" formmethod="post" formaction="<%= Url.Action("DisplayReport", "FamilyFeeAdjustmentReport", New With {.area = "Reports"}) %>">Print summary</button>
       <button form="criteria" formmethod="post" formaction="<%= Url.Action("PrintExceptionReport", "FamilyFeeAdjustmentReport", New With {.area = "Reports"}) %>">Print exceptions</button></p>
</asp:Content>
