<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl" %>
<%-- What the schedule form shows of the provider it names (ProviderID): its name and type (LookupName), whether the
     agency owns it (AgencyOwned), its GAIN numbers (ProviderGainNumbers), its classrooms (Classrooms). --%>
<p>Provider: <span id="ProviderData" data-fill="<%= Url.Action("LookupName", "Provider", New With {.id = Nothing}) %>" data-get="data-get" data-on="ProviderID" data-with='{"id":"ProviderID"}' data-key="providers"></span>
   <label for="ProviderAgencyOwned">agency owned</label> <input type="text" id="ProviderAgencyOwned" readonly="readonly" data-fill="<%= Url.Action("AgencyOwned", "Schedule", New With {.id = Nothing}) %>" data-get="data-get" data-on="ProviderID" data-key="agencyOwned" />
   <label for="ProviderGAINNumbers">GAIN numbers</label> <select id="ProviderGAINNumbers" data-fill="<%= Url.Action("ProviderGainNumbers", "Schedule", New With {.id = Nothing}) %>" data-get="data-get" data-on="ProviderID" data-with='{"id":"ProviderID"}'><option value=""></option></select>
   <label for="ProviderClassrooms">classrooms</label> <select id="ProviderClassrooms" data-fill="<%= Url.Action("Classrooms", "Schedule", New With {.id = Nothing}) %>" data-get="data-get" data-on="ProviderID" data-with='{"providerID":"ProviderID"}'><option value=""></option></select></p>
