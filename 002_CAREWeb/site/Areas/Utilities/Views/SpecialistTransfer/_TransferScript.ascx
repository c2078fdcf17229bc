<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl" %>
<script type="text/javascript">
    // The specialist lists and the families of the chosen specialist come from the controller's JSON actions.
    function careGet(url, done) { var r = new XMLHttpRequest(); r.open("GET", url); r.onload = function () { done(JSON.parse(r.responseText)); }; r.send(); }
    function careFill(id, items) { var s = document.getElementById(id); s.innerHTML = ""; items.forEach(function (i) { s.add(new Option(i.name || i.Name, i.id || i.ID)); }); }
    careGet("<%= Url.Action("Specailist") %>?status=1", function (d) { careFill("FromSpecialist", d.specialist); careFill("ToSpecialist", d.specialist); });
    function careList() {
        var q = ["SpecialistID=" + document.getElementById("FromSpecialist").value, "TermOption=" + document.getElementById("TermOption").value,
                 "TermDate=" + encodeURIComponent(document.getElementById("FamilyTermDate").value), "TypeID=" + document.getElementById("TypeID").value];
        careGet("<%= Url.Action("ReinitializeFamilyList") %>?" + q.join("&"), function (d) { careFill("IDs", d.unassigned); careFill("Assigned", d.assigned); });
    }
    document.getElementById("ListFamilies").onclick = careList;
    document.getElementById("IDs").form.onsubmit = function () {
        document.getElementById("IDList").value = Array.prototype.filter.call(document.getElementById("IDs").options, function (o) { return o.selected; }).map(function (o) { return o.value; }).join(",");
    };
</script>
