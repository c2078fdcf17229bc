<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl" %>
<%-- The participant documents of an ST1-10A notice: assigned ones checked; posted to Update_DALLAFEN_TALREVAN_ST110A_Documents. --%>
<% For Each key In New String() {"DALLAFEN_CCRS_participant_AssignedDocuments", "DALLAFEN_TALREVAN_participant_UnassignedDocuments"}
       If ViewData(key) IsNot Nothing Then Html.RenderPartial("_ResultRows", ViewData(key))
   Next %>
