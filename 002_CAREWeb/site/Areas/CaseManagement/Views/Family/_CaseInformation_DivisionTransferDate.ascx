<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl" %>
<%-- The transfer date asked when a family moves to another division; the case information form posts it as DivisionTransferDate. --%>
<p><label for="TransferDate">Transfer date</label> <input type="text" class="date" id="TransferDate" name="DivisionTransferDate" /></p>
