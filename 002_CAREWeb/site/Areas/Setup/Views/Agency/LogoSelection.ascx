<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl" %>
<%-- The agency's image uploads (AgencyLogo, in the Add and Edit forms), named as AgencyController.SaveLogo reads them when
     Create or Update saves the agency: the logo and two signatures. --%>
<table class="fields">
    <tr><th><label for="Filepath">Logo</label></th><td><input type="file" id="Filepath" name="Filepath" /></td></tr>
    <tr><th><label for="Signature1">Signature 1</label></th><td><input type="file" id="Signature1" name="Signature1" /></td></tr>
    <tr><th><label for="Signature2">Signature 2</label></th><td><input type="file" id="Signature2" name="Signature2" /></td></tr>
</table>
