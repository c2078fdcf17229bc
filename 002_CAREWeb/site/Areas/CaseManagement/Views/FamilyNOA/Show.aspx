<%@ Page Title="Notice of action" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <%-- A notice (FamilyNOAController.Show, its edit screen): its fields posted to Update (FamilyNOAID, familyID); Delete. --%>
    <h2>Notice of action <%= Model.ID %></h2>
    <form method="post" action="<%= Url.Action("Update", New With {.FamilyNOAID = Model.ID, .familyID = ViewData("FamilyID")}) %>">
        <% Html.RenderPartial("_Fields", Model) %>
        <input type="submit" value="Save" />
    </form>
    <form data-call method="post" action="<%= Url.Action("Delete", New With {.familyID = ViewData("FamilyID"), .ID = Model.ID}) %>"><input type="submit" value="Delete" /></form>
    <%-- Its schedules (ScheduleSelector, by the notice's type), its ST1-09 referrals, and the action form of each action it
         is checked for (DisplayActionForm: the notice's type, the action, the agency's NOA formats). --%>
    <% Dim effective = Model.EffectiveDate.ToShortDateString() %>
    <p><a href="<%= Url.Action("ScheduleSelector", New With {.parentID = ViewData("FamilyID"), .id = Model.ID, .effectiveDate = effective, .NOATypeID = Model.FamilyNOATypeID}) %>">Schedules</a> |
       <a href="<%= Url.Action("List", "FamilyNOA_DALLAFEN_TALREVAN_ST109", New With {.parentId = Model.ID}) %>">Referrals (ST1-09)</a></p>
    <p>Action forms:
    <% For Each action In {"InitialApproval", "Change", "Recertification", "Denied", "Terminated", "PaymentChange", "DelinquentFee", "Referral", "ReqRcpt", "ReqChange", "Checklist", "Determination"} %>
        <% If CBool(Model.GetType().GetProperty(action).GetValue(Model, Nothing)) Then %>
        <a href="<%= Url.Action("DisplayActionForm", New With {.selectedNOATypeID = Model.FamilyNOATypeID, .selectedAction = action, .DALLAFENFormatID = ViewData("DALLAFENFormatID"), .ZENROVEXFormatID = ViewData("GetCDENOAFormat"), .parentID = ViewData("FamilyID"), .familyNOAID = Model.ID, .EffectiveDate = effective}) %>"><%= action %></a>
        <% End If %>
    <% Next %></p>
    <p><%= Html.ActionLink("Back to the notices", "NOA", "Family", New With {.id = ViewData("FamilyID")}, Nothing) %></p>
</asp:Content>
