<%@ Page Title="Fee line" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Fee line</h2>
    <%= Html.ValidationSummary() %>
    <% If Model IsNot Nothing Then %>
    <p id="line">Line <%= Model.ID %>: child <%= Model.ChildID %>, program <%= Model.ProgramID %>, provider <%= Model.ProviderID %>,
       <%= CDate(Model.StartDate).ToString("MM/dd/yyyy") %> to <%= CDate(Model.StopDate).ToString("MM/dd/yyyy") %>,
       rate <%= CDec(Model.Rate).ToString("0.00") %> x <%= CDec(Model.Units).ToString("0.##") %> = <span id="total"><%= CDec(Model.Total).ToString("0.00") %></span></p>
    <% End If %>
</asp:Content>
