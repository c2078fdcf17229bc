<%@ Page Title="Family Fee Entry" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Family Fee Entry</h2>
    <% ViewData("Criteria") = "<label>Previously billed <select name=""PreviouslyBilled""><option value=""2"">Both</option><option value=""0"">Not billed</option><option value=""1"">Billed</option></select></label>" &
           " Provider: <span data-fill=""" & Url.Action("PopulateProviderName") & """ data-get data-on=""ProviderID""></span> <input type=""hidden"" name=""DataSource"" value=""2"" />" &
           " Total: <span data-fill=""" & Url.Action("UpdateTotals") & """ data-get data-with='{""famID"":""FamilyID""}' data-on=""DivisionID FamilyID ChildID ProgramID SpecialistID ProviderID StartDate StopDate PreviouslyBilled""></span>" %>
    <% Html.RenderPartial("_Criteria") %>
    <p><button form="criteria" data-call formmethod="post" formaction="<%= Url.Action("Calculate") %>">Calculate</button> <button form="criteria" data-call formaction="<%= Url.Action("ShowDetail") %>">Show</button>
       <button form="criteria" data-call formmethod="post" formaction="<%= Url.Action("CheckDuplicate") %>">Check duplicates</button> <button form="criteria" data-call formmethod="post" formaction="<%= Url.Action("Submit") %>">Submit to queue</button>
       <button form="criteria" data-call formmethod="post" formaction="<%= Url.Action("Clear") %>">Clear</button>
       <button form="criteria" formaction="<%= Url.Action("FamilyFeeByClassroom") %>">Fees by classroom</button> <%= Html.ActionLink("New fee entry", "NewFeeEntry")%>
       <button form="criteria" formmethod="post" formaction="<%= Url.Action("DisplayFamilyFeeDuplicateReport", "FamilyFeeDuplicateReport", New With {.area = "Reports"}) %>">Print duplicates</button>
       <% If ViewData("FFQueueRights") IsNot Nothing AndAlso ViewData("FFQueueRights").CanView Then %><%= Html.ActionLink("Fee queue", "Index", "FamilyFeeQueue")%><% End If %></p>
</asp:Content>
