<%@ Page Title="Notice of action" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <%-- A notice (FamilyNOAController.Show, its edit screen): its fields posted to Update (FamilyNOAID, familyID); Delete. --%>
    <h2>Notice of action <%= Model.ID %></h2>
    <form method="post" action="<%= Url.Action("Update", New With {.FamilyNOAID = Model.ID, .familyID = ViewData("FamilyID")}) %>">
        <%-- The notice texts' templates (ViewData TextNotes) are the notice text's choices. --%>
        <% ViewData("FieldAttributes_NOAText") = New Dictionary(Of String, Object) From {{"list", "TextNotes"}}
           Html.RenderPartial("_Fields", Model) %>
        <datalist id="TextNotes"><% For Each t In If(ViewData("TextNotes"), New String() {}) %><option value="<%= Html.AttributeEncode(t) %>"></option><% Next %></datalist>
        <p>Appeal date for the notice date: <span data-fill="<%= Url.Action("RecalculateAppealDate") %>" data-on="NOADate" data-get data-key="newAppealDate"></span></p>
        <p>Templates for the notice's type and actions: <span data-fill="<%= Url.Action("RequeryNOATemplates") %>" data-on="FamilyNOATypeID EffectiveDate Spanish InitialApproval Change Recertification Denied Terminated PaymentChange DelinquentFee Referral Ineligibility ReqRcpt ReqChange Checklist Determination" data-get data-with='{"NOATypeID":"FamilyNOATypeID"}' data-key="docs"></span></p>
        <input type="submit" value="Save" />
    </form>
    <% If CInt(If(ViewData("FamilyPaperless"), 0)) = 1 Then %><p class="notification">The family is paperless.</p><% End If %>
    <%-- The family's fee projection from the notice's effective date where an option turns it on for notices (ViewData EnableFamilyfeeProjection, EnableCDSSNOAFamilyFeeProjection). --%>
    <% If CStr(ViewData("EnableFamilyfeeProjection")) = "1" OrElse CStr(ViewData("EnableCDSSNOAFamilyFeeProjection")) = "1" Then %>
    <form data-call method="get" action="<%= Url.Action("FamilyFeeProjectionResult", "Family") %>"><input type="hidden" name="FamilyID" value="<%= ViewData("FamilyID") %>" /><input type="hidden" name="CalledByNOA" value="1" /><input type="hidden" name="EffectiveDate" value="<%= Model.EffectiveDate.ToShortDateString() %>" /><input type="submit" value="Fee projection" /></form><% End If %>
    <% If CInt(If(ViewData("HasDeleteRights"), 1)) <> 0 Then %><form data-call method="post" action="<%= Url.Action("Delete", New With {.familyID = ViewData("FamilyID"), .ID = Model.ID}) %>"><input type="submit" value="Delete" /></form>
    <% Else %><p class="notice"><%= Html.Encode(ViewData("ErrorMessage_Delete")) %></p><% End If %>
    <form data-call method="get" action="<%= Url.Action("ViewUpdateActivity", New With {.lngID = Model.ID}) %>"><input type="submit" value="History" /></form>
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
    <%-- The notice's other actions, called from here: copy it, the schedules' memo text for its hours text, the providers of a child, the active children,
         its required and other documents (ST1-10A), and the reminder or case note of a request for documentation. --%>
    <% Dim ids = New With {.parentID = ViewData("FamilyID"), .id = Model.ID} %>
    <form data-call method="post" action="<%= Url.Action("CopyNOA", New With {.ID = Model.ID}) %>"><input type="submit" value="Copy notice" /></form>
    <form data-call method="get" action="<%= Url.Action("CopyScheduleMemoTextToHoursText", New With {.FamilyID = ViewData("FamilyID"), .EffectiveDate = effective}) %>"><input type="submit" value="Schedule memo text for the hours text" /></form>
    <form data-call method="get" action="<%= Url.Action("ChildProviders") %>"><label>Child ID <input type="text" name="childID" data-required="data-required" /></label> <input type="submit" value="Child's provider" /></form>
    <form data-call method="get" action="<%= Url.Action("GetActiveChildren", New With {.FamilyID = ViewData("FamilyID")}) %>"><label>Active on <input type="text" name="EffectiveDate" value="<%= effective %>" data-required="data-required" /></label> <input type="submit" value="Active children" /></form>
    <form data-call method="get" action="<%= Url.Action("RequiredDocuments", ids) %>"><label>Language ID <input type="text" name="languageID" value="2" data-required="data-required" /></label> <input type="submit" value="Required documents" /></form>
    <form data-call method="get" action="<%= Url.Action("DALLAFEN_TALREVAN_Documents", ids) %>"><select name="docType"><option value="0">Provider</option><option value="1">Participant</option></select> <input type="submit" value="Other documents (ST1-10A)" /></form>
    <form data-call method="get" action="<%= Url.Action("ProviderDocumentSelector", ids) %>"><input type="submit" value="Provider documents" /></form>
    <form data-call method="get" action="<%= Url.Action("ParticipantDocumentSelector", ids) %>"><input type="submit" value="Participant documents" /></form>
    <%-- Each of them where its option is on (ViewData GenerateReminder, GenerateCaseNotes). --%>
    <% Dim reminder = CInt(If(ViewData("GenerateReminder"), 0)) <> 0, caseNote = CInt(If(ViewData("GenerateCaseNotes"), 0)) <> 0
       If reminder OrElse caseNote Then %>
    <form data-call method="post" action="<%= Url.Action("GenerateReminder_CaseNotesAtRequestForDoc", New With {.NOAID = Model.ID}) %>"><select name="GenerationTypeID"><% If reminder Then %><option value="1">Review date</option><% End If %><% If caseNote Then %><option value="2">General note</option><% End If %></select> <input type="submit" value="Request for documentation reminder" /></form><% End If %>
    <p><%= Html.ActionLink("Back to the notices", "NOA", "Family", New With {.id = ViewData("FamilyID")}, Nothing) %></p>
</asp:Content>
