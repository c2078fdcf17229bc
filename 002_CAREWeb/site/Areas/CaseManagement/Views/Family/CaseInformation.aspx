<%@ Page Title="Case information" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage(Of CAREData.Family)" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <% Html.RenderPartial("_FamilyHeader", Model) %>
    <h3>Case information</h3>
    <% Html.RenderPartial("_ValidationErrors") %>
    <form method="post" action="<%= Url.Action("UpdateCaseInformation", "Family", New With {.Area = "CaseManagement", .id = Model.ID}) %>" data-checks='[{"url":"<%= Url.Action("ValidateCreateComplianceTaskOnCertDateChange", "Family", New With {.Area = "CaseManagement"}) %>","get":true,"flag":"isValid","ok":true,"message":"No compliance task with code CR exists to create on a cert date change."}]'>
        <% ViewData("Fields") = New String() {"DivisionID=Divisions", "SingleParent", "ExcludeFromFoodProgram", "TwoParent", "SSNConsent", "DocumentLanguageID=NativeLanguages", "Certified", "WaiveFee",
               "CertStartDate", "CertStopDate", "FirstServedDate", "TermDate", "TerminationReasonID=TerminationReasons", "CaseNumber", "FoodProgramCaseNumber", "PID", "CalWORKsID", "FDPIRID", "KINGAPID", "PaymentPlanDate",
               "Address1", "Address2", "City", "State", "ZipCode", "CountyID=Counties", "MailAddress1", "MailAddress2", "MailCity", "MailState", "MailZipCode", "Paperless", "ReceiveTextMessages"} %>
        <%-- Locks: a user who is no division administrator (ISDivAdmin) keeps the family's division; the primary specialist stays
             as it is for a user without edit rights on specialists (SecurityRights_Specialists) or for a family of more than
             one specialist (NumberOfSpecialist), whom UpdateCaseInformation changes none of: each list offers only what is. --%>
        <% If Not CBool(If(ViewData("ISDivAdmin"), True)) Then ViewData("Divisions") = CType(ViewData("Divisions"), IEnumerable(Of Object)).Where(Function(v) CStr(v.ID) = CStr(Model.DivisionID)).ToList()
           Dim rights = ViewData("SecurityRights_Specialists"), primary = CStr(ViewData("PrimarySpecialistID"))
           Dim specialistLocked = (rights IsNot Nothing AndAlso Not rights.CanEdit) OrElse CInt(If(ViewData("NumberOfSpecialist"), 0)) > 1 %>
        <% Html.RenderPartial("_Fields", Model) %>
        <p>Division transfer date <input type="text" name="DivisionTransferDate" /></p>
        <p>Primary specialist
            <select name="PrimarySpecialistID"><% If Not specialistLocked OrElse primary = "" Then %><option value=""></option><% End If %>
            <% If ViewData("Specialists") IsNot Nothing Then
                   For Each s In ViewData("Specialists")
                       If specialistLocked AndAlso primary <> CStr(s.ID) Then Continue For %>
                <option value="<%= s.ID %>"<%= If(CStr(ViewData("PrimarySpecialistID")) = CStr(s.ID), " selected=""selected""", "") %>><%= Html.Encode(s.LastName & ", " & s.FirstName) %></option>
            <%     Next
               End If %>
            </select>
            <input type="hidden" name="OldSpecialistID" value="<%= ViewData("PrimarySpecialistID") %>" /></p>
        <input type="submit" value="Save" />
    </form>
    <form data-call method="get" action="<%= Url.Action("DivisionTransferDateOption", "Family", New With {.Area = "CaseManagement"}) %>"><input type="submit" value="Division transfer date option" /></form>
</asp:Content>
