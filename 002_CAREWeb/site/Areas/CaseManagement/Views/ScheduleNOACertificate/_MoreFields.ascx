<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl" %>
<%-- What ScheduleNOACertificateController.Create reads beside the certificate (SelectDocuments, handed on to Show;
     DisplayReportAfterSave), and on the Edit form the way to the certificate's required documents. --%>
<p><label for="SelectDocuments">SelectDocuments</label> <%= Html.TextBox("SelectDocuments", ViewData("SelectDocuments")) %>
   <label for="DisplayReportAfterSave">DisplayReportAfterSave</label> <%= Html.TextBox("DisplayReportAfterSave", TempData("DisplayReportAfterSave")) %></p>
<p><label for="NOATemplates">Templates of the report type</label> <select id="NOATemplates" data-fill="<%= Url.Action("GetNOATemplateListing", New With {.id = Nothing}) %>" data-get="data-get" data-on="CertificateReportTypeID Spanish" data-with='{"NOATypeID":"CertificateReportTypeID"}' data-key="template"><option value=""></option></select></p>
<% If Model IsNot Nothing AndAlso CInt(Model.ID) <> 0 Then %>
<p><a href="<%= Url.Action("RequiredDocumentSelector", New With {.id = Model.ID}) %>">Required documents</a>
   <button type="submit" data-call formmethod="get" formaction="<%= Url.Action("RequiredDocuments", New With {.parentID = ViewData("parentId"), .id = Model.ID}) %>">The required documents</button></p>
<% End If %>
