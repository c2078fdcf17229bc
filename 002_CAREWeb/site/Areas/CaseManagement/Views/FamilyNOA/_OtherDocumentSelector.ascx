<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl" %>
<%-- The provider's (model "provider 0") or participant's ("participant 1") other documents of an ST1-10A notice, the
     assigned ones checked: posted as assigned_documents, with the selector's own path (ViewURL), to
     Update_DALLAFEN_TALREVAN_ST110A_Documents. --%>
<% Dim kind = CStr(Model).Split(" "c) %>
<form method="post" action="<%= Url.Action("Update_DALLAFEN_TALREVAN_ST110A_Documents", "FamilyNOA", New With {.Area = "CaseManagement", .parentID = ViewData("FamilyID"), .id = ViewData("FamilyNOAID"), .docType = kind(1)}) %>">
    <input type="hidden" name="ViewURL" value="<%= Html.AttributeEncode(ViewData("ViewURL")) %>" />
    <ul>
    <% For Each pair In {New With {.Key = "DALLAFEN_CCRS_" & kind(0) & "_AssignedDocuments", .Checked = " checked=""checked"""}, New With {.Key = "DALLAFEN_TALREVAN_" & kind(0) & "_UnassignedDocuments", .Checked = ""}}
           If ViewData(pair.Key) IsNot Nothing Then
               For Each d In ViewData(pair.Key) %>
    <li><input type="checkbox" name="assigned_documents" value="<%= d.ID %>"<%= pair.Checked %> /> <%= Html.Encode(d.Name) %></li>
    <%         Next
           End If
       Next %>
    </ul>
    <input type="submit" value="Save" />
</form>
