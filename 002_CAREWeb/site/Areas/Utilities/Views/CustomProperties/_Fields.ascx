<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl(Of CAREData.ObjectControlProperty)" %>
<%-- The PropertyValue inputs in the order Create/Update read them from the comma-joined values: 0 text, 1 true/false,
     2 agency, 3 county, 4 primary specialist, 5 eligibility, 6 income assessment, 7 payment method, 8 document language.
     The rules name the value Value: it is the input that Create/Update read for the property chosen (the model's, else
     the first listed): 1, 4, 7 and the first-page-only default (5) the true/false list, 5 the control's own, else the text. --%>
<% Dim chosen = CType(If(ViewData("Properties"), New List(Of CAREData.Property)), IEnumerable(Of CAREData.Property)).Select(Function(p) p.ID).OrderBy(Function(id) If(id = Model.PropertyID, 0, 1)).FirstOrDefault()
   Dim control = CStr(ViewData("ObjectControlName")), editors = {"", "", "Agency", "CountyID", "PrimarySpecialistID", "EligibilityID", "IncomeAssessment", "PaymentMethod", "DocumentLanguageID"}
   Dim slot = If(chosen = 1 OrElse chosen = 4 OrElse chosen = 7 OrElse (chosen = 5 AndAlso control = "PrintFirstPageOnly"), 1, If(chosen = 5, Math.Max(0, Array.IndexOf(editors, control)), 0))
   Dim ValueID = Function(n As Integer) If(n = slot, " id=""Value""", "") %>
<p>Control: <%= Html.Encode(ViewData("ObjectControlName")) %></p>
<p><label for="PropertyID">Property</label>
   <select id="PropertyID" name="PropertyID">
   <% For Each p As CAREData.Property In If(ViewData("Properties"), New List(Of CAREData.Property)) %>
       <option value="<%= p.ID %>"<%= If(p.ID = Model.PropertyID, " selected=""selected""", "") %>><%= Html.Encode(p.Name) %></option>
   <% Next %>
   </select></p>
<p><label>Value <input type="text"<%= ValueID(0) %> name="PropertyValue" value="<%= Html.AttributeEncode(Model.Value) %>" /></label>
   <label>True/false <select<%= ValueID(1) %> name="PropertyValue">
   <% For Each b As KeyValuePair(Of Integer, String) In If(ViewData("BoolPropVal"), New List(Of KeyValuePair(Of Integer, String))) %>
       <option value="<%= b.Value %>"<%= If(b.Value = Model.Value, " selected=""selected""", "") %>><%= b.Value %></option>
   <% Next %></select></label></p>
<p><% Dim slotAt = 2 : For Each n In {"Agency", "County", "Primary specialist", "Eligibility", "Income assessment"} %>
   <label><%= n %> <input type="text"<%= ValueID(slotAt) %> name="PropertyValue" value="" /></label>
   <% slotAt += 1 : Next %></p>
<p><label>Payment method <select<%= ValueID(7) %> name="PropertyValue"><option value=""></option>
   <% For Each m As CAREData.PaymentMethod In If(ViewData("PaymentMethods"), New List(Of CAREData.PaymentMethod)) %><option value="<%= m.ID %>"><%= Html.Encode(m.Name) %></option><% Next %></select></label>
   <label>Document language <select<%= ValueID(8) %> name="PropertyValue"><option value=""></option>
   <% For Each l As CAREData.NativeLanguage In If(ViewData("NativeLanguages"), New List(Of CAREData.NativeLanguage)) %><option value="<%= l.ID %>"><%= Html.Encode(l.Name) %></option><% Next %></select></label></p>
