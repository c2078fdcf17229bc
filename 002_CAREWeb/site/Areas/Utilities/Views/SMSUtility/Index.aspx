<%@ Page Title="Text messages" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Text messages</h2>
    <form method="get" action="<%= Url.Action("Filter") %>" id="FilterForm">
        <select name="ObjectTypeID" id="ObjectTypeID"><option value="0">Families</option><option value="1">Providers</option></select>
        <label for="Name">Name</label> <input type="text" id="Name" name="Name" />
        <label for="DivisionID">Division ID</label> <input type="text" id="DivisionID" name="DivisionID" />
        <label for="ZipCode">Zip code</label> <input type="text" id="ZipCode" name="ZipCode" />
        <label for="IncludeEmergencyContacts">Emergency contacts</label> <select id="IncludeEmergencyContacts" name="IncludeEmergencyContacts"><option value="0">No</option><option value="1">Yes</option></select>
        <label for="ProviderID">Provider ID</label> <input type="text" id="ProviderID" name="ProviderID" />
        <label for="Classroom">Classroom</label> <select id="Classroom" name="Classroom" data-fill="<%= Url.Action("Classrooms") %>" data-get data-on="ProviderID" data-with='{"providerID":"ProviderID"}'><option value=""></option></select>
        <label for="SpecialistStatus">Specialists</label> <select id="SpecialistStatus" name="SpecialistStatus"><option value=""></option><option value="1">Active</option><option value="0">Inactive</option><option value="2">All</option></select>
        <label for="Specialist">Specialist</label> <select id="Specialist" name="Specialist" data-fill="<%= Url.Action("Specailist") %>" data-get data-key="specialist" data-on="SpecialistStatus" data-with='{"status":"SpecialistStatus"}'><option value=""></option></select>
        <label for="LanguageID">Language ID</label> <input type="text" id="LanguageID" name="LanguageID" />
        Its templates: <span data-fill="<%= Url.Action("RequerySMSTemplatesByLanguage") %>" data-get data-key="docs" data-on="LanguageID"></span>
        <input type="button" id="Find" value="Find" />
    </form>
    <p><label for="Template">Template</label> <select id="Template"><option value=""></option></select></p>
    <% Html.RenderPartial("_SendForm", New List(Of CAREData.SMSUtility_lstFamilyProvider_Result)) %>
    <%-- The worklist of families (SetFamilyList for a specialist's families, ReinitializeFamilyList: set anew and listed, or cleared). --%>
    <% For Each a In {"SetFamilyList", "ReinitializeFamilyList", "ClearFamilyList"}
           Html.RenderPartial("_ActionForm", Nothing, New ViewDataDictionary(ViewData) From {{"FormAction", a}})
       Next %>
    <script type="text/javascript">
        // The contacts matching the criteria come from the Filter JSON action.
        // The templates of the chosen kind come from RequerySMSTemplates; picking one puts its text in the message.
        function careTemplates() {
            var r = new XMLHttpRequest(); r.open("GET", "<%= Url.Action("RequerySMSTemplates") %>?ObjectTypeID=" + document.getElementById("ObjectTypeID").value);
            r.onload = function () {
                var s = document.getElementById("Template"); s.innerHTML = "<option value=''></option>";
                JSON.parse(r.responseText).template.forEach(function (t) { s.add(new Option(t.TemplateType, t.Text)); });
            };
            r.send();
        }
        careTemplates();
        document.getElementById("ObjectTypeID").onchange = careTemplates;
        document.getElementById("Template").onchange = function () { document.getElementById("Message").value = this.value; };
        document.getElementById("Find").onclick = function () {
            var f = document.getElementById("FilterForm"), q = [];
            Array.prototype.forEach.call(f.elements, function (e) { if (e.name) q.push(e.name + "=" + encodeURIComponent(e.value)); });
            var r = new XMLHttpRequest(); r.open("GET", f.action + "?" + q.join("&"));
            r.onload = function () {
                var s = document.getElementById("Contacts"); s.innerHTML = "";
                JSON.parse(r.responseText).unassigned.forEach(function (c) { s.add(new Option(c.Display, c.ID)); });
                document.getElementById("SendObjectTypeID").value = document.getElementById("ObjectTypeID").value;
            };
            r.send();
        };
    </script>
</asp:Content>
