<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl(Of CAREData.ChildProgramSchedule)" %>
<%-- The program the rows are under now: Update puts the rows of that program (ProgramIDCurrent) under the chosen one. --%>
<input type="hidden" name="ProgramIDCurrent" value="<%= Model.ProgramID %>" />
