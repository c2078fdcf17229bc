<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl(Of List(Of CAREData.FENVARIO8501Queue))" %>
<table id="Queue">
    <tr><th>Family</th><th>Effective date</th><th></th></tr>
    <% For Each r In Model %>
    <tr><td><%= r.FamilyID %></td><td><%= If(r.EffectiveDate.HasValue, r.EffectiveDate.Value.ToShortDateString(), "") %></td>
        <td><%= Html.ActionLink("Sign", "SignatureCriteriaForm", "_8501Queue", New With {.ID = r.ID}, Nothing) %></td></tr>
    <% Next %>
</table>
