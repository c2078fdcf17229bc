<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl" %>
<script type="text/javascript">
    // The Compliance Entry box sends one value, as Create reads it (CBool): its hidden "false" only while the box is clear.
    (function (box) {
        if (box) box.form.addEventListener("submit", function () { box.form.querySelector("input[type=hidden][name=ComplianceEntry]").disabled = box.checked; });
    })(document.querySelector("input[type=checkbox][name=ComplianceEntry]"));
</script>
