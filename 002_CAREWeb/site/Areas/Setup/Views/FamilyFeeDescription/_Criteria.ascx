<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl" %>
<%-- Choosing a family fee description (and effective date) whose fee schedule to list. --%>
<form method="get" action="<%= Url.Action("ListByEffectiveDate", "FamilyFeeSchedule") %>">
    <label for="DescriptionID">Description ID</label> <input type="text" id="DescriptionID" name="DescriptionID" />
    <label for="EffectiveDate">Effective date</label> <input type="text" id="EffectiveDate" name="EffectiveDate" />
    <input type="submit" value="Fee schedule" />
</form>
