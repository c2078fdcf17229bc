<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl" %>
<%-- The case note is also sent to the family as a text (FamilyCaseNoteController reads SendMessage on Create and Update),
     to the contacts that RequeryFamilyCommunication lists once the box is ticked. --%>
<p><label><input type="checkbox" name="SendMessage" value="true" /> Send to the family as a text message</label>
   <label for="MessageContacts">to its text contacts</label> <select id="MessageContacts" data-fill="<%= Url.Action("RequeryFamilyCommunication", "FamilyCaseNote", New With {.id = Nothing, .parentId = Nothing}) %>" data-get="data-get" data-on="SendMessage" data-with='{"familyID":"FamilyID"}' data-key="messageContacts"></select></p>
