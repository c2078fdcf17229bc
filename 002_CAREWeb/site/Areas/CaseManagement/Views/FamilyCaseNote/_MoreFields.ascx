<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl" %>
<%-- The case note is also sent to the family as a text (FamilyCaseNoteController reads SendMessage on Create and Update). --%>
<p><label><input type="checkbox" name="SendMessage" value="true" /> Send to the family as a text message</label></p>
