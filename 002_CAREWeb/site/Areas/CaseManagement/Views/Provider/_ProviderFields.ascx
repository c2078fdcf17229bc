<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl(Of CAREData.Provider)" %>
<%-- The fields that ProviderController.BindModel binds (or the list in ViewData("Fields") for a tab's own form). --%>
<% Dim V = Function(n As String) GetType(CAREData.Provider).GetProperty(n).GetValue(Model, Nothing) %>
<table>
<% For Each f As String In If(ViewData("Fields"), New String() {"Name", "PayeeName", "PaymentTechnician", "Contact", "ProviderTypeID", "SpecialistID", "Category", "Address1", "Address2", "City", "State", "ZipCode", "CountyID", "MailAddress1", "MailAddress2", "MailCity", "MailState", "MailFIPSCountyID", "MailZipCode", "Phone", "Extension", "CellPhone", "AddSMS", "Fax", "Email", "NativeLanguageID", "AccreditationStatusID", "QRISParticipationStatusID", "AlternativeProviderID", "BankAccountNumber", "BankTransitNumber"}) %>
<tr><td><label for="<%= f %>"><%= f %></label></td><td><%= Html.TextBox(f, If(TypeOf V(f) Is Date, CDate(If(V(f), Date.MinValue)).ToString("MM/dd/yyyy HH:mm"), V(f))) %></td></tr>
<% Next %>
</table>
