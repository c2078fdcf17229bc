<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl" %>
<%-- Choosing a family fee description (its list from GetFamilyFeeDescription) and one of its effective dates (filled
     by the fee schedule's PopulateEffectiveDate when the description changes) whose fee schedule to list. --%>
<% Dim descriptions = Newtonsoft.Json.Linq.JObject.FromObject(CType(ViewContext.Controller, Global.CAREWeb.CAREWeb.Areas.Setup.Controllers.FamilyFeeDescriptionController).GetFamilyFeeDescription().Data)("ffDescription") %>
<form method="get" action="<%= Url.Action("ListByEffectiveDate", "FamilyFeeSchedule") %>">
    <label for="DescriptionID">Description</label> <select id="DescriptionID" name="DescriptionID">
        <% For Each d As Newtonsoft.Json.Linq.JProperty In descriptions %><option value="<%= d.Name %>"><%= Html.Encode(d.Value.ToString()) %></option><% Next %></select>
    <label for="EffectiveDate">Effective date</label> <select id="EffectiveDate" name="EffectiveDate" data-fill="<%= Url.Action("PopulateEffectiveDate", "FamilyFeeSchedule") %>" data-get="data-get" data-on="DescriptionID" data-key="docs"><option value=""></option></select>
    <input type="submit" value="Fee schedule" />
</form>
