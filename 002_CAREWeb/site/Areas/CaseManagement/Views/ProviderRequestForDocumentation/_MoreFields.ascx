<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl" %>
<%-- Beside the request's fields: the templates of the chosen type (RequeryRequestForDocTemplate), whether the chosen
     template is a letter (FindTemplate), and the request's required documents (RequiredDocuments, chosen on RequiredDocumentSelector). --%>
<% Dim pid = ViewData("parentId"), rid = If(Model Is Nothing, 0, Model.ID) %>
<p><label for="TemplatesOfType">Templates of the type</label> <select id="TemplatesOfType" data-fill="<%= Url.Action("RequeryRequestForDocTemplate", New With {.parentID = pid, .id = Nothing}) %>" data-get="data-get" data-on="TemplateTypeID" data-key="docs"><option value=""></option></select>
   <label for="TemplateLetter">Letter (1 yes, 0 no)</label> <input type="text" id="TemplateLetter" readonly="readonly" data-fill="<%= Url.Action("FindTemplate", New With {.parentID = pid, .id = Nothing}) %>" data-get="data-get" data-on="TemplateID" data-key="letter" /></p>
<% If rid > 0 Then %>
<p><button type="submit" data-call formmethod="get" formaction="<%= Url.Action("RequiredDocuments", New With {.parentID = pid, .id = rid}) %>">Required documents</button> <a href="<%= Url.Action("RequiredDocumentSelector", New With {.parentID = pid, .id = rid}) %>">Choose the required documents</a></p>
<% End If %>
