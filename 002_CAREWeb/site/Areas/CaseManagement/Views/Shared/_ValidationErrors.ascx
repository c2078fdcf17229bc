<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl" %>
<%-- The field messages that SecureController.ProcessValidationErrors leaves in ViewData("ValidationErrors"). A
     message's {n} stands for its embedded link n, whose data reads "<record type>:<ID>:<text>". --%>
<% If ViewData("ValidationErrors") IsNot Nothing Then %>
<ul class="validationerrors">
    <% For Each e In ViewData("ValidationErrors")
           Dim text As String = e.Message.ToString()
           If e.EmbeddedFormats IsNot Nothing Then
               For Each f In e.EmbeddedFormats
                   Dim parts = CStr(f.FormatData).Split(":"c)
                   text = text.Replace("{" & f.FormatKey & "}", If(parts.Length >= 3, Html.ActionLink(String.Join(":", parts.Skip(2)), "Show", parts(0), New With {.Area = "CaseManagement", .id = parts(1)}, Nothing).ToHtmlString(), Html.Encode(f.FormatData)))
               Next
           End If %>
    <li><%= Html.Encode(e.Field) %>: <%= text %></li>
    <% Next %>
</ul>
<% End If %>
