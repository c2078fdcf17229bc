<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl(Of CAREData.ObjectControlProperty)" %>
<%-- The PropertyValue inputs in the order Create/Update read them from the comma-joined values: 0 text, 1 true/false,
     2 agency, 3 county, 4 primary specialist, 5 eligibility, 6 income assessment, 7 payment method, 8 document language.
     The text is the value that the rules name (Value). --%>
<p>Control: <%= Html.Encode(ViewData("ObjectControlName")) %></p>
<p><label for="PropertyID">Property</label>
   <select id="PropertyID" name="PropertyID">
   <% For Each p As CAREData.Property In If(ViewData("Properties"), New List(Of CAREData.Property)) %>
       <option value="<%= p.ID %>"<%= If(p.ID = Model.PropertyID, " selected=""selected""", "") %>><%= Html.Encode(p.Name) %></option>
   <% Next %>
   </select></p>
<p><label>Value <input type="text" id="Value" name="PropertyValue" value="<%= Html.AttributeEncode(Model.Value) %>" /></label>
   <label>True/false <select name="PropertyValue">
   <% For Each b As KeyValuePair(Of Integer, String) In If(ViewData("BoolPropVal"), New List(Of KeyValuePair(Of Integer, String))) %>
       <option value="<%= b.Value %>"<%= If(b.Value = Model.Value, " selected=""selected""", "") %>><%= b.Value %></option>
   <% Next %></select></label></p>
<p><% For Each n In {"Agency", "County", "Primary specialist", "Eligibility", "Income assessment"} %>
   <label><%= n %> <input type="text" name="PropertyValue" value="" /></label>
   <% Next %></p>
<p><label>Payment method <select name="PropertyValue"><option value=""></option>
   <% For Each m As CAREData.PaymentMethod In If(ViewData("PaymentMethods"), New List(Of CAREData.PaymentMethod)) %><option value="<%= m.ID %>"><%= Html.Encode(m.Name) %></option><% Next %></select></label>
   <label>Document language <select name="PropertyValue"><option value=""></option>
   <% For Each l As CAREData.NativeLanguage In If(ViewData("NativeLanguages"), New List(Of CAREData.NativeLanguage)) %><option value="<%= l.ID %>"><%= Html.Encode(l.Name) %></option><% Next %></select></label></p>
