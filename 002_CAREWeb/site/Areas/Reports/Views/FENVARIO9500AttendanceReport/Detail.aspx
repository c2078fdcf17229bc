<%@ Page Title="FENVARIO 9500 Attendance Detail" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>FENVARIO 9500 Attendance Detail Listing</h2>
    <% Html.RenderPartial("ReportCriteria", "DisplayDetailReport DivisionID StartDate StopDate AgencyOwnedCenter=1:Agency_owned_centers|0:All ProgramGroupID~0 ProgramID~0 ProviderID~0 ClassroomID~0 DataSource=0:Enrollment|1:Attendance ChildID~0 Certified=2:All|1:Certified|0:Noncertified TANF=2:All|1:TANF|0:Non-TANF TANFStartDate TANFStopDate SortBy=0:Last_name|1:First_name GroupByClassroom=0:Program|1:Classroom GroupAsMainReport? Summary? ShowCriteria?") %>
</asp:Content>
