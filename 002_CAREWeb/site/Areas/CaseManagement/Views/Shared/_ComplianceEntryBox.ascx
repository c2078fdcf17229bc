<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl" %>
<script type="text/javascript">
    // The Compliance Entry box sends one value, as Create reads it (CBool): its hidden "false" only while the box is clear.
    // The box is found when its form is sent (a call in place may have brought the form again).
    document.addEventListener("submit", function (e) {
        var box = e.target.querySelector("input[type=checkbox][name=ComplianceEntry]");
        if (box) e.target.querySelector("input[type=hidden][name=ComplianceEntry]").disabled = box.checked;
    }, true);
</script>
