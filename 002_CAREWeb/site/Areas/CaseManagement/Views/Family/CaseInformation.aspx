<%@ Page Title="Case information" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage(Of CAREData.Family)" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <% Html.RenderPartial("_FamilyHeader", Model) %>
    <h3>Case information</h3>
    <% Html.RenderPartial("_ValidationErrors") %>
    <form method="post" action="<%= Url.Action("UpdateCaseInformation", "Family", New With {.Area = "CaseManagement", .id = Model.ID}) %>" data-checks='[{"url":"<%= Url.Action("ValidateCreateComplianceTaskOnCertDateChange", "Family", New With {.Area = "CaseManagement"}) %>","get":true,"flag":"isValid","ok":true,"message":"No compliance task with code CR exists to create on a cert date change."}]'>
        <% ViewData("Fields") = New String() {"DivisionID=Divisions", "SingleParent", "ExcludeFromFoodProgram", "TwoParent", "SSNConsent", "DocumentLanguageID=NativeLanguages", "Certified", "WaiveFee",
               "CertStartDate", "CertStopDate", "FirstServedDate", "TermDate", "TerminationReasonID=TerminationReasons", "CaseNumber", "FoodProgramCaseNumber", "PID", "CalWORKsID", "FDPIRID", "KINGAPID", "PaymentPlanDate",
               "Address1", "Address2", "City", "State", "ZipCode", "CountyID=Counties", "MailAddress1", "MailAddress2", "MailCity", "MailState", "MailZipCode", "Paperless", "ReceiveTextMessages"} %>
        <% Html.RenderPartial("_Fields", Model) %>
        <p>Division transfer date <input type="text" name="DivisionTransferDate" /></p>
        <p>Primary specialist
            <select name="PrimarySpecialistID"><option value=""></option>
            <% If ViewData("Specialists") IsNot Nothing Then
                   For Each s In ViewData("Specialists") %>
                <option value="<%= s.ID %>"<%= If(CStr(ViewData("PrimarySpecialistID")) = CStr(s.ID), " selected=""selected""", "") %>><%= Html.Encode(s.LastName & ", " & s.FirstName) %></option>
            <%     Next
               End If %>
            </select>
            <input type="hidden" name="OldSpecialistID" value="<%= ViewData("PrimarySpecialistID") %>" /></p>
        <input type="submit" value="Save" />
    </form>
    <form data-call method="get" action="<%= Url.Action("DivisionTransferDateOption", "Family", New With {.Area = "CaseManagement"}) %>"><input type="submit" value="Division transfer date option" /></form>
</asp:Content>
