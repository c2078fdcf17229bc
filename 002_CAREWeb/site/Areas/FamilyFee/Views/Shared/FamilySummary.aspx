<%@ Page Language="VB" Inherits="System.Web.Mvc.ViewPage" %>
<%-- Per family, the total of the fee lines found; each family's lines are listed by the controller's List. --%>
<table>
    <tr><th>Family</th><th>Name</th><th>Division</th><th>Specialist</th><th>Total</th></tr>
<% For Each f In CType(Model, IEnumerable) %>
    <tr><td><%= Html.ActionLink(CStr(f.FamilyID), "List", New With {.familyID = f.FamilyID, .childID = ViewData("ChildID"), .divisionID = ViewData("DivisionID"),
                .programID = ViewData("ProgramID"), .programGroupID = ViewData("ProgramGroupID"), .specialistID = ViewData("SpecialistID"), .providerID = ViewData("ProviderID"),
                .startDate = ViewData("StartDate"), .stopDate = ViewData("StopDate")}) %></td>
        <td><%= Html.Encode(f.PrimaryLastName & ", " & f.PrimaryFirstName) %></td><td><%= Html.Encode(f.Division) %></td>
        <td><%= Html.Encode(f.FirstName & " " & f.LastName) %></td><td class="total"><%= CDec(If(f.Total, 0D)).ToString("0.00") %></td></tr>
<% Next %>
    <tr><td colspan="4">Grand total</td><td id="grandtotal"><%= CDec(If(ViewData("GrandTotal"), 0D)).ToString("0.00") %></td></tr>
</table>
<% Dim paged = TryCast(Model, Global.CAREWeb.Helpers.PaginatedList(Of CAREData.FamilyFeeEntry_Families))
   If paged IsNot Nothing AndAlso paged.HasNextPage Then
       Dim values = New RouteValueDictionary(paged.NavigationRouteValues) : values("Page") = paged.PageIndex + 1 %>
<p><%= Html.ActionLink("Next page", paged.NavigationAction, paged.NavigationController, values, Nothing) %></p>
<% End If %>
