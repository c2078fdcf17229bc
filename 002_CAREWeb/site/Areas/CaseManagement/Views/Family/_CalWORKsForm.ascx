<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl(Of CAREData.Family)" %>
<%-- The CalWORKs tab (FamilyController.CalWORKs, and UpdateCalWorks, which names its view CalWorks). --%>
    <% Html.RenderPartial("_FamilyHeader", Model) %>
    <h3>CalWORKs</h3>
    <% Html.RenderPartial("_ValidationErrors") %>
    <form method="post" action="<%= Url.Action("UpdateCalWorks", "Family", New With {.Area = "CaseManagement", .id = Model.ID}) %>">
        <% ViewData("Fields") = New String() {"Stage1Date", "Stage2Date", "Stage3Date", "Stage1Stop", "Stage2Stop", "Stage3Stop", "CashAidTermDate", "IneligibilityDate",
               "DiversionDate", "OnAid", "NoLongerOnAid", "TwoParent", "ActivityP", "ActivityS", "ActivityC", "DiversionP", "DiversionS", "DiversionC"} %>
        <% Html.RenderPartial("_Fields", Model) %>
        <input type="submit" value="Save" />
    </form>
    <form data-call method="get" action="<%= Url.Action("CalWORKs_IneligibilityMonthAfterCashAidTerm", "Family", New With {.Area = "CaseManagement"}) %>"><input type="submit" value="Ineligibility months after cash aid term" /></form>
    <form data-call method="get" action="<%= Url.Action("CheckOnAidCalWorks", "Family", New With {.Area = "CaseManagement"}) %>"><%= Html.Hidden("FamilyID", Model.ID) %><input type="submit" value="On CalWORKs aid" /></form>
