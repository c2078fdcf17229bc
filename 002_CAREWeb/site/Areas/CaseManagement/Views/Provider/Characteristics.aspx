<%@ Page Title="Provider Characteristics" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage(Of CAREData.Provider)" %>
<asp:Content ContentPlaceHolderID="MainContent" runat="server">
<% Html.RenderPartial("_Provider", Model) %>

<form method="post" action="<%= Url.Action("UpdateCharacteristics", "Provider", New With {.id = Model.ID}) %>">
    <% Html.RenderPartial("_ProviderFields", Model, New ViewDataDictionary(ViewData) From {{"Fields", New String() {"LicCapInf", "LicenseNoInfant", "LicCapPS", "LicenseNoPreSchool", "LicCapSA", "LicenseNoSchool", "LicCapFCC", "LicenseNoFCC", "DateUpdated", "AgesFrom", "AgesFromMonths", "AgesTo", "AgesToMonths", "LicenseDate", "SchoolAgeOption", "HoursFrom", "HoursTo", "MondayHoursFrom", "MondayHoursTo", "TuesdayHoursFrom", "TuesdayHoursTo", "WednesdayHoursFrom", "WednesdayHoursTo", "ThursdayHoursFrom", "ThursdayHoursTo", "FridayHoursFrom", "FridayHoursTo", "SaturdayHoursFrom", "SaturdayHoursTo", "SundayHoursFrom", "SundayHoursTo", "HoursMonday", "HoursTuesday", "HoursWednesday", "HoursThursday", "HoursFriday", "HoursSaturday", "HoursSunday", "Hours24", "HoursFlex", "NonTraditionalHours", "AgencyOwnedCenter", "InHomeCare", "SectarianCare", "FCCNetwork", "SpanishSpeaking", "HoldPayments", "AbsenceCharge", "Purge", "FRPMSite", "ICReport", "NativeLanguageID", "Paperless", "ReceiveTextMessages"}}}) %>
    <input type="submit" value="Save" />
</form>
</asp:Content>
