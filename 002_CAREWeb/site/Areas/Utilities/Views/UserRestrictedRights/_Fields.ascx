<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl(Of CAREData.UserRestrictedRightsItem)" %>
<input type="hidden" name="UserID" value="<%= ViewData("UserID") %>" />
<p><label for="ObjectTypeID">Kind</label>
   <select name="ObjectTypeID" id="ObjectTypeID">
       <option value="0"<%= If(Model.ObjectTypeID = 0, " selected=""selected""", "") %>>Family</option>
       <option value="1"<%= If(Model.ObjectTypeID <> 0, " selected=""selected""", "") %>>Provider</option>
   </select>
   <label for="ObjectID">Family or provider ID</label> <%= Html.TextBox("ObjectID", If(Model.ID = 0, "", Model.ID.ToString())) %>
   <%= Html.Encode(Model.Name) %></p>
<p><label for="Notes">Notes</label> <%= Html.TextBox("Notes", Model.Notes) %></p>
<p><label><%= Html.CheckBox("CanView", Model.CanView) %> View</label> <label><%= Html.CheckBox("CanAdd", Model.CanAdd) %> Add</label>
   <label><%= Html.CheckBox("CanEdit", Model.CanEdit) %> Edit</label> <label><%= Html.CheckBox("CanDelete", Model.CanDelete) %> Delete</label></p>
