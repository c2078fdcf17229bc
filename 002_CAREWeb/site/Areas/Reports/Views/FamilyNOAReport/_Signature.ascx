<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl" %>
<%-- The signature of the notice last printed in this session (an image as a data URL), posted to SaveSignature. --%>
<form method="post" action="<%= Url.Action("SaveSignature") %>">
    <p>Signed by <%= ViewData("UserName") %></p>
    <p><label for="Signature">Signature</label> <input type="text" id="Signature" name="Signature" /></p>
    <input type="submit" value="Save signature" />
</form>
