<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl(Of CAREData.Provider)" %>
<%-- The fields that ProviderController.BindModel binds (or the list in ViewData("Fields") for a tab's own form). --%>
<% Dim V = Function(n As String) GetType(CAREData.Provider).GetProperty(n).GetValue(Model, Nothing) %>
<% ' A field that a right guards (the General tab's TaxIDRights, AccPayableID, BankAccRights) shows only where the user may view it.
   Dim Guard = Function(f As String) As Object
                   If f = "TaxID" Then Return If(ViewData("TaxIDRights") Is Nothing, Nothing, ViewData("TaxIDRights").Value)
                   If f = "APID" Then Return ViewData("AccPayableID")
                   Return If(f.StartsWith("Bank") OrElse f.StartsWith("DirectDeposit"), ViewData("BankAccRights"), Nothing)
               End Function %>
<table>
<% For Each f As String In If(ViewData("Fields"), New String() {"Name", "PayeeName", "PaymentTechnician", "Contact", "ProviderTypeID", "SpecialistID", "Category", "Address1", "Address2", "City", "State", "ZipCode", "CountyID", "MailAddress1", "MailAddress2", "MailCity", "MailState", "MailFIPSCountyID", "MailZipCode", "Phone", "Extension", "CellPhone", "AddSMS", "Fax", "Email", "NativeLanguageID", "AccreditationStatusID", "QRISParticipationStatusID", "AlternativeProviderID", "BankAccountNumber", "BankTransitNumber"}) %>
<% If Guard(f) IsNot Nothing AndAlso Not Guard(f).CanView Then Continue For %>
<tr><td><label for="<%= f %>"><%= f %></label></td><td><%= Html.TextBox(f, If(TypeOf V(f) Is Date, CDate(If(V(f), Date.MinValue)).ToString("MM/dd/yyyy HH:mm"), V(f))) %></td></tr>
<% Next %>
</table>
