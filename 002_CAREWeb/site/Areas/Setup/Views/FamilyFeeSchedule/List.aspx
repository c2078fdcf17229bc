<%@ Page Title="List" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <%-- The fee schedule of a description and effective date (ListByEffectiveDate), listed in place by
         ListContentByEffectiveDate: another one chosen (the fee description's criteria), a fee added to it (AddFee), or
         all of it deleted (DeleteFeeSchedule). List shows ListContent, as the shared List view does. --%>
    <% Dim byDate = CStr(ViewContext.RouteData.Values("action")) = "ListByEffectiveDate"
       Dim schedule = New With {.EffectiveDate = ViewData("EffectiveDate"), .DescriptionID = ViewData("DescriptionID"), .Size = ViewData("Size"), .IsNew = ViewData("IsNew"), .parentId = ViewData("parentId")} %>
    <h2><%= Html.Encode(ViewData("SetupItemDisplay")) %></h2>
    <% If byDate Then Html.RenderAction("Criteria", "FamilyFeeDescription") %>
    <p><a href="<%= If(byDate, Url.Action("AddFee", schedule), Url.Action("Add", New With {.parentId = ViewData("parentId")})) %>">Add</a></p>
    <% If byDate Then %>
    <form data-call method="post" action="<%= Url.Action("DeleteFeeSchedule") %>">
        <input type="hidden" name="DescriptionID" value="<%= ViewData("DescriptionID") %>" /><input type="hidden" name="EffectiveDate" value="<%= CDate(ViewData("EffectiveDate")).ToShortDateString() %>" />
        <input type="submit" value="Delete this fee schedule" />
    </form>
    <% Html.RenderAction("ListContentByEffectiveDate", schedule)
       Else
           Html.RenderAction("ListContent", New With {.parentId = ViewData("parentId")})
       End If %>
</asp:Content>
