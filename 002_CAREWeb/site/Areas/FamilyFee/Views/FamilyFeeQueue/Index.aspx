<%@ Page Title="Family Fee Queue" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Family Fee Queue</h2>
    <% Html.RenderPartial("_AccountClosingDate") %>
    <% ViewData("Criteria") = " Total: <span data-fill=""" & Url.Action("UpdateTotals") & """ data-get data-with='{""famID"":""FamilyID""}' data-on=""DivisionID FamilyID ChildID ProgramID SpecialistID ProviderID StartDate StopDate""></span>" %>
    <% Html.RenderPartial("_Criteria") %>
    <p><button form="criteria" data-call formaction="<%= Url.Action("ShowDetail") %>">Show</button> <button form="criteria" data-call formmethod="post" formaction="<%= Url.Action("Submit") %>">Post</button>
       <button form="criteria" data-call formmethod="post" formaction="<%= Url.Action("Clear") %>">Delete the filtered set</button>
       <button form="criteria" formmethod="post" formtarget="_blank" data-novalidate="InvoiceDate" formaction="<%= Url.Action("DisplayReport", "FamilyFeeRegisterReport", New With {.Area = "Reports"}) %>">Print register</button>
       <% If ViewData("FFHistoryRights") IsNot Nothing AndAlso ViewData("FFHistoryRights").CanView Then %><%= Html.ActionLink("Fee history", "Index", "FamilyFeeHistory")%><% End If %></p>
</asp:Content>
