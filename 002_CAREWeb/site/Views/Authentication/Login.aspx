<%@ Page Title="Sign in" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Sign in</h2>
    <% If TempData("error") IsNot Nothing Then %>
    <div class="<%= Html.AttributeEncode(TempData("error_type")) %>"><%= TempData("error") %></div>
    <% End If %>
    <% If ViewData("ExpirationDate") IsNot Nothing Then %>
    <div class="license">
        <% If ViewData("LicExpired") Then %>
        <p>The software license expired on <%= Html.Encode(ViewData("ExpirationDate")) %>. Please contact the vendor to obtain a new license.</p>
        <% ElseIf ViewData("DaysFromLicExpiration") <= 31 Then %>
        <p>The software license will expire in <%= Html.Encode(ViewData("DaysFromLicExpiration")) %> day(s), on <%= Html.Encode(ViewData("ExpirationDate")) %>. Please contact the vendor to obtain a new license.</p>
        <% End If %>
        <% If ViewData("CurrentActiveUsers") > ViewData("MaxActiveUsers") Then %>
        <p>The license allows <%= Html.Encode(ViewData("MaxActiveUsers")) %> active user(s); <%= Html.Encode(ViewData("CurrentActiveUsers")) %> are signed in.</p>
        <% End If %>
    </div>
    <% End If %>
    <form method="post" action="<%= Url.Action("Login", "Authentication", New With {.Area = ""}) %>">
        <p><label for="username">User name</label> <input type="text" id="username" name="username" /></p>
        <p><label for="password">Password</label> <input type="password" id="password" name="password" /></p>
        <input type="hidden" name="ReturnUrl" value="<%= Html.AttributeEncode(ViewData("ReturnUrl")) %>" />
        <input type="hidden" name="LicExpired" value="<%= Html.AttributeEncode(ViewData("LicExpired")) %>" />
        <input type="hidden" name="DaysFromExpiration" value="<%= Html.AttributeEncode(ViewData("DaysFromLicExpiration")) %>" />
        <p><input type="submit" id="signin" value="Sign in" />
            <input type="submit" id="changepassword" value="Change password" formmethod="get" formaction="<%= Url.Action("ForcePasswordChange", "Authentication", New With {.Area = ""}) %>" />
            <input type="submit" id="forgotpassword" value="Forgot password" data-call="data-call" formmethod="get" formaction="<%= Url.Action("ResetPassword", "Authentication", New With {.Area = ""}) %>" /></p>
    </form>
    <script type="text/javascript">
        // Sign in goes through ForcePasswordChange: a user whose password must be changed (a mailed temporary one, one
        // marked so, or one expired) gets the change page it answers, wrong details its message; any other signs in.
        // Forgot password (care.js) mails the user named a temporary password.
        document.getElementById("signin").form.addEventListener("submit", function (e) {
            var form = e.target, change = document.getElementById("changepassword"), r = new XMLHttpRequest();
            if (e.submitter !== document.getElementById("signin")) return;
            e.preventDefault();
            r.open("GET", change.getAttribute("formaction") + "?" + new URLSearchParams(new FormData(form)).toString());
            r.onload = function () {
                if (/id="forcechange"/.test(r.responseText)) { document.open(); document.write(r.responseText); document.close(); return; }
                if (!/json/.test(r.getResponseHeader("Content-Type") || "")) { form.submit(); return; }
                var note = document.getElementById("signinerror") || form.parentNode.insertBefore(document.createElement("div"), form);
                note.id = "signinerror"; note.className = "medium_error"; note.textContent = JSON.parse(r.responseText).message;
            };
            r.send();
        });
    </script>
    <p class="version">Version <%= Html.Encode(TempData("Version")) %>
    <% If TempData("IsVersionConflict") Then %>
        (web application <%= Html.Encode(TempData("VersionWeb")) %>: the versions differ)
    <% End If %></p>
</asp:Content>
