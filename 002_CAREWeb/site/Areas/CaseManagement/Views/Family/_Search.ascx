<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl" %>
<%-- The family search criteria: Family/Search reads them by these names; its results open in place, and the family's
     rules (its ID required) are not this search's (novalidate). --%>
<form data-call novalidate="novalidate" method="get" action="<%= Url.Action("Search", "Family", New With {.Area = "CaseManagement"}) %>">
    Family ID <input type="text" name="familyID" />
    Name <input type="text" name="familyName" />
    <select name="PrimarySecondary"><option value="0">Both parents</option><option value="1">Primary</option><option value="2">Secondary</option></select>
    Case number <input type="text" name="caseNumber" />
    SSN <input type="text" name="SSN" />
    Phone <input type="text" id="CriteriaPhoneNumber_Family" name="phoneNumber" />
    Cell phone <input type="text" id="CriteriaCellPhoneNumber_Family" name="CellPhoneNumber" />
    E-mail <input type="text" name="Email" />
    Street <input type="text" name="streetAddress" />
    City <input type="text" name="city" />
    State <input type="text" name="state" />
    Zip <input type="text" id="CriteriaZipCode_Family" name="zipCode" />
    <select name="showTerminated"><option value="2">All</option><option value="1">Active</option><option value="0">Terminated between</option></select>
    <input type="text" id="CriteriaTermDateFrom_Family" name="termDateFrom" /> and <input type="text" id="CriteriaTermDateTo_Family" name="termDateTo" />
    <input type="submit" value="Search" />
</form>
