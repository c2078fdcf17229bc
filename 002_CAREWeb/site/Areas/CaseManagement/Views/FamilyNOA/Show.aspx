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
         is checked for where DisplayActionForm has one: for type 0 under the agency's ZENROVEX format, for types 2 and 4
         under its DALLAFEN format, those actions below ("type/format"); no other type or format has a form. --%>
    <% Dim effective = Model.EffectiveDate.ToShortDateString()
       Dim talrevan = "InitialApproval PaymentChange Referral Denied Change Terminated ReqRcpt ReqChange Checklist", elratia = "InitialApproval PaymentChange Change Denied Terminated Determination"
       Dim served As New Dictionary(Of String, String) From {{"0/10", "InitialApproval Change Denied Terminated Recertification DelinquentFee"},
           {"2/8", talrevan}, {"2/11", talrevan}, {"2/9", elratia}, {"2/5", elratia}, {"4/8", "InitialApproval Denied Terminated"}, {"4/11", "InitialApproval Denied Terminated"}, {"4/9", "InitialApproval Denied"}}
       Dim forms As String = ""
       served.TryGetValue(Model.FamilyNOATypeID & "/" & If(Model.FamilyNOATypeID = 0, ViewData("GetCDENOAFormat"), ViewData("DALLAFENFormatID")), forms) %>
    <p><a href="<%= Url.Action("ScheduleSelector", New With {.parentID = ViewData("FamilyID"), .id = Model.ID, .effectiveDate = effective, .NOATypeID = Model.FamilyNOATypeID}) %>">Schedules</a> |
       <a href="<%= Url.Action("List", "FamilyNOA_DALLAFEN_TALREVAN_ST109", New With {.parentId = Model.ID}) %>">Referrals (ST1-09)</a></p>
    <p>Action forms:
    <% For Each action In {"InitialApproval", "Change", "Recertification", "Denied", "Terminated", "PaymentChange", "DelinquentFee", "Referral", "ReqRcpt", "ReqChange", "Checklist", "Determination"} %>
        <% If CBool(Model.GetType().GetProperty(action).GetValue(Model, Nothing)) AndAlso If(forms, "").Split(" "c).Contains(action) Then %>
        <a href="<%= Url.Action("DisplayActionForm", New With {.selectedNOATypeID = Model.FamilyNOATypeID, .selectedAction = action, .DALLAFENFormatID = ViewData("DALLAFENFormatID"), .ZENROVEXFormatID = ViewData("GetCDENOAFormat"), .parentID = ViewData("FamilyID"), .familyNOAID = Model.ID, .EffectiveDate = effective}) %>"><%= action %></a>
        <% End If %>
    <% Next %></p>
    <p><%= Html.ActionLink("Back to the notices", "NOA", "Family", New With {.id = ViewData("FamilyID")}, Nothing) %></p>
</asp:Content>
