<%@ Page Title="Upload" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Upload a document's file</h2>
    <form method="post" enctype="multipart/form-data" action="<%= Url.Action("Upload", New With {.familyID = Request("familyID"), .familyDocumentID = Request("familyDocumentID")}) %>">
        <input type="file" name="FileUpload1" /> <input type="submit" value="Upload" />
    </form>
</asp:Content>
