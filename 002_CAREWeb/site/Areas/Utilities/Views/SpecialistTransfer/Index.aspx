<%@ Page Title="Specialist transfer" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Specialist transfer</h2>
    <form data-call method="post" action="<%= Url.Action("Transfer") %>" id="TransferForm">
        <p><label for="FromSpecialist">From specialist</label> <select id="FromSpecialist" name="FromSpecialist" data-required="data-required"></select>
           <label for="TypeID">Families</label> <select id="TypeID" name="TypeID"><option value="1">Primary specialist</option><option value="2">Any specialist</option></select>
           <label for="TermOption">Terminated</label> <select id="TermOption" name="TermOption"><option value="0">All families</option><option value="1">Leave out those terminated before</option><option value="2">Only those terminated before</option></select>
           <label for="FamilyTermDate">Term date</label> <input type="text" id="FamilyTermDate" name="TermDate" />
           <input type="button" id="ListFamilies" value="List families" /></p>
        <p><label for="IDs">Families to move</label>
           <select id="IDs" multiple="multiple" size="8">
           <% For Each f As CAREData.SpecialistFamilies In ViewData("UnassignedFamilies") %><option value="<%= f.ID %>"><%= Html.Encode(f.Name) %></option><% Next %>
           </select>
           <input type="hidden" name="IDs" id="IDList" />
           <label for="Assigned">Moved</label>
           <select id="Assigned" multiple="multiple" size="8">
           <% For Each f As CAREData.SpecialistFamilies In ViewData("AssignedFamilies") %><option value="<%= f.ID %>"><%= Html.Encode(f.Name) %></option><% Next %>
           </select></p>
        <p><label for="ToSpecialist">To specialist</label> <select id="ToSpecialist" name="ToSpecialist" data-required="data-required"></select>
           <input type="submit" value="Transfer" /></p>
    </form>
    <%-- The worklist of families that Transfer reads: set for a specialist's families (SetFamilyList) or cleared. --%>
    <% For Each a In {"SetFamilyList", "ClearFamilyList"}
           Html.RenderPartial("_ActionForm", Nothing, New ViewDataDictionary(ViewData) From {{"FormAction", a}})
       Next %>
    <% Html.RenderPartial("_TransferScript") %>
</asp:Content>
