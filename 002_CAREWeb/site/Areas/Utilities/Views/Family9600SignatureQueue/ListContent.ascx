<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl(Of List(Of CAREData.Family_lstELCD9600_Result))" %>
<table id="Queue">
    <tr><th>Family</th><th>Name</th><th>Effective date</th><th>Entered</th><th>Signed in portal</th><th>Signed by staff</th><th></th></tr>
    <% For Each r In Model %>
    <tr><td><%= r.FamilyID %></td><td><%= Html.Encode(r.LastName & ", " & r.FirstName) %></td><td><%= If(r.EffectiveDate.HasValue, r.EffectiveDate.Value.ToShortDateString(), "") %></td>
        <td><%= If(r.EntryDate.HasValue, r.EntryDate.Value.ToShortDateString(), "") %></td><td><%= r.SignedInPortal %></td><td><%= r.SignedByStaff %></td>
        <td><% If CInt(If(ViewData("DisableSignature"), 0)) = 0 Then %><%= Html.ActionLink("Sign", "SignatureCriteriaForm", "Family9600SignatureQueue", New With {.ID = r.C9600ReportID}, Nothing) %><% End If %></td></tr>
    <% Next %>
</table>
