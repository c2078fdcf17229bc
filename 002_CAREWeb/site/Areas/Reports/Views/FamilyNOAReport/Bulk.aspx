<%@ Page Title="Family Notices of Action (bulk)" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<%-- Notices for every family of the A/R aging (CalledFrom ARAging) or the recertification list (FamilyRecertification):
     the list's criteria, then the notices' type, dates, texts, actions and distribution; posted to DisplayNOABulk. --%>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Family Notices of Action</h2>
    <form method="post" action="<%= Url.Action("DisplayNOABulk") %>" target="_blank">
        <input type="hidden" name="CalledFrom" value="<%= ViewData("CalledFrom") %>" />
        <p><label for="FamilyNOATypeID">FamilyNOATypeID</label> <input type="text" id="FamilyNOATypeID" name="FamilyNOATypeID" value="<%= ViewData("DefaultNOAType") %>" /></p>
        <p><label for="EffectiveDate">EffectiveDate</label> <input type="text" id="EffectiveDate" name="EffectiveDate" value="<%= ViewData("NOAEffectiveDate") %>" /></p>
        <p><label for="AppealDate">AppealDate</label> <input type="text" id="AppealDate" name="AppealDate" value="<%= ViewData("AppealDate") %>" /></p>
        <p><label for="NumberOfDays">NumberOfDays</label> <input type="text" id="NumberOfDays" name="NumberOfDays" value="<%= ViewData("DaysPastNOAEfffectiveDate") %>" /></p>
        <p><label for="PrintAddress">PrintAddress</label> <input type="text" id="PrintAddress" name="PrintAddress" value="<%= ViewData("PrintAddress") %>" /></p>
    <% For Each f In {"DivisionID", "FamilyID", "SpecialistID", "ProgramGroupID", "ProgramID", "ProviderID", "StartDate", "StopDate", "SortBy",
                      "AgencyOwnedCenter", "Language", "RequiredDocumentIDList",
                      "AgingCategory", "DataSource", "GroupBy", "FamilyBalance", "TANF", "Void", "FamilyTermDateFrom", "FamilyTermDateTo",
                      "NOADate", "GivenDate", "NOAText", "ActionJustification", "OtherText", "TrackingNumber", "ActionName"} %>
        <p><label for="<%= f %>"><%= f %></label> <input type="text" id="<%= f %>" name="<%= f %>" /></p>
    <% Next %>
    <% ' The termination filters, as DisplayNOABulk reads them (Convert.ToByte, its Select Case's choices).
       For Each f In {"FamilyTerminationStatus", "ChildTerminationStatus", "ShowTerminated"} %>
        <p><label for="<%= f %>"><%= f %></label> <select id="<%= f %>" name="<%= f %>"><option value="0">Both</option><option value="1">Active</option><option value="2">Terminated</option></select></p>
    <% Next %>
    <% For Each f In {"InitialApproval", "Denied", "Change", "PaymentChange", "DelinquentFee", "Terminated", "Determination", "Referral", "Ineligibility",
                      "ReqRcpt", "ReqChange", "Checklist", "Recertification", "Mailed", "Given", "CertifiedMail", "OtherDistribution",
                      "RequireActiveSchedule", "FirstPageOnly"} %>
        <p><label for="<%= f %>"><%= f %></label> <input type="checkbox" id="<%= f %>" name="<%= f %>" value="true" /></p>
    <% Next %>
        <input type="submit" value="Print notices" />
    </form>
</asp:Content>
