// CARE's page script, loaded on every page by Views/Shared/_ClientRules.ascx (Site.Master).
// 1. The controller's client-side rules (ViewData "ClientSideValidations", given here as careRules) are checked
//    before a form posts: a failed rule's message shows above the form, and the form does not post; so does a field marked
//    data-required that is empty.
// 2. A form marked data-call posts to an action that answers no page (a Sub, Content, Json or Nothing), as does a
//    submit button so marked to its formaction: it is called from here, its outcome (the action's message or text,
//    the records it found, each with what the page's list offers for it, else that it is done) shows above the form,
//    and the page's content is read again, so what it lists is up to date.
//    Fields (not a form or list of their own) that a form's button brings go into that form.
// 3. Checks: a form, or its submit button, names in data-checks the actions its save depends on, a list of
//    {"url": address, "get": true when the action takes GET, "with": {parameter: field, or "=value"}, "flag": the key
//    of the answer that is read (else the whole answer), "allow": a key of the answer that lets the save go on,
//    "ok": true where the answer says that all is well, "message": words for when the answer gives none, "when": a
//    field without which (empty or 0) the check is not asked, "says": the key of the answer that holds its message}. They are
//    called in turn with the form's fields (a list of ticked boxes' values joined by commas) after its rules pass; the
//    first whose answer flags a problem (true, a number above 0, a text, success/isValid/result false) shows its
//    message, and the form does not post.
// 4. Data helpers: an element marked data-fill (an action's address) is filled from that action's answer when a field
//    of its form that data-on names (space-separated) changes, or a button (type button) so named is clicked: a list's
//    (or datalist's) choices from the answer's items (or a dictionary's keys and values, or pairs of value and text;
//    options it writes are put in as they are), or its choice from a value, a field's value or a block's content from
//    the answer, or from its key data-key. data-get,
//    data-with as for checks; data-when names the fields (space-separated) without whose value the fill is not asked.
//    A field that a fill sets fills what depends on it in turn.
// 5. A form that a fragment brought (opened in place) names its own rules in data-rules, checked with the page's.
// 6. A page whose body is marked data-unsaved (the option SaveDataNotification, ViewData UnsavedDataWarningOpt) warns
//    before it is left with a field changed and its form not posted.
var care = (function () {
    var months = [31, 29, 31, 30, 31, 30, 31, 31, 30, 31, 30, 31];

    // A time as typed: 3:30, 15:30:00, 3:30 PM.
    function isTime(text) {
        var m = /^(\d{1,2}):(\d{2})(?::(\d{2}))?\s*([ap]\.?m\.?)?$/i.exec(text);
        return !!m && +m[1] < (m[4] ? 13 : 24) && +m[2] < 60 && (!m[3] || +m[3] < 60);
    }

    // A date as the site's culture reads it (month/day/year, or year-month-day), with a time after it if any,
    // or a written date (March 4, 2020); null when it is none.
    function toDate(text) {
        var m = /^(\d{1,2})[\/.\-](\d{1,2})[\/.\-](\d{4}|\d{2})(?:\s+(.+))?$/.exec(text), y, mo, d;
        if (m) { mo = +m[1]; d = +m[2]; y = m[3].length === 2 ? (+m[3] < 30 ? 2000 : 1900) + +m[3] : +m[3]; }
        else if ((m = /^(\d{4})-(\d{1,2})-(\d{1,2})(?:[T\s](.+))?$/.exec(text))) { y = +m[1]; mo = +m[2]; d = +m[3]; }
        else if (/[a-z]{3}/i.test(text) && !isNaN(Date.parse(text))) { return new Date(Date.parse(text)); }
        else { return null; }
        if (y < 1 || mo < 1 || mo > 12 || d < 1 || d > months[mo - 1] || (mo === 2 && d === 29 && (y % 4 || (y % 100 === 0 && y % 400)))) return null;
        if (m[4] && !isTime(m[4])) return null;
        return new Date(y, mo - 1, d);
    }

    function isNumber(text) { return /^-?(\d+\.?\d*|\.\d+)$/.test(text); }

    // Whether a value fails a rule: value and other are the field's and the comparison field's text, trimmed.
    // An empty field passes the format rules (the model binder reads it as nothing), unless the form marks it
    // required (a date or number that cannot be nothing).
    function fails(rule, value, other, required) {
        var empty = value === "", a, b;
        switch (rule.Kind) {
            case "ValidateNotEmpty": case "ValidateNotEmptyListItem": case "SetRequiredProperty": return empty;
            case "ValidateGreaterThanZero": return !isNumber(value) || +value <= 0;
            case "SetMaxLengthProperty": a = /(\d+)/.exec(rule.Message); return !!a && value.length > +a[1];
        }
        if (empty) return !!required && /^Validate(Date|DateAndTime|Time|Numeric|Integer|NumericDecimal|Currency)$/.test(rule.Kind);
        switch (rule.Kind) {
            case "ValidateDate": case "ValidateDateAndTime": return !toDate(value);
            case "ValidateTime": return !isTime(value) && !toDate(value);
            case "ValidateFutureDate": a = toDate(value); return !a || a > new Date();
            case "ValidateNumeric": return !/^-?\d+(\.\d*)?$/.test(value);
            case "ValidateInteger": return !/^-?\d+$/.test(value);
            case "ValidateNumericDecimal": return !/^(\d+\.?\d*|\.\d+)$/.test(value);
            case "ValidateCurrency": return !/^-?(?:0|[1-9]\d{0,2}(?:,?\d{3})*)(?:\.\d+)?$/.test(value);
            case "ValidatePhone": a = value.replace(/\D/g, "").length; return a !== 7 && a !== 10;
            case "ValidateZipCode": return value.length === 9 ? !/^\d{9}$/.test(value) : !/^\d{5}(?:[\-\s]\d{4})?$/.test(value);
            case "ValidateSSN": return !/^\d{3}-\d{2}-\d{4}$/.test(value) && !/^\d{9}$/.test(value);
            case "ValidateEmail": return !/^[^@\s]+@[^@\s]+\.[^@\s]+$/.test(value);
        }
        if (other === "") return false;
        switch (rule.Kind) {
            case "ValidateDateRange": a = toDate(value); b = toDate(other); return !!a && !!b && a > b;
            case "ValidateDateRangeSameMonth": a = toDate(value); b = toDate(other);
                return !!a && !!b && (a.getMonth() !== b.getMonth() || a.getFullYear() !== b.getFullYear());
            case "ValidateNumericRange": return isNumber(value) && isNumber(other) && +value > +other;
            case "ValidateTextRange": return value > other;
        }
        return false;
    }

    // The messages of the rules that the values fail, once each: values(field) gives the field's texts, or null
    // when the form has no such field (its rules are then not this form's); required(field) whether it is marked so.
    function check(rules, values, required) {
        var messages = [];
        (rules || []).forEach(function (rule) {
            var a = values(rule.Field), b = rule.ComparisonField ? values(rule.ComparisonField) : [""];
            if (a === null || b === null) return;
            var failed = a.some(function (v) { return fails(rule, v, b[0], required(rule.Field)); });
            if (failed && messages.indexOf(rule.Message) < 0) messages.push(rule.Message);
        });
        return messages;
    }

    // What an action answered, as the user reads it: its message or text, else that it is done.
    function outcome(status, type, text) {
        var o, m;
        if (status >= 400) {
            m = /class="exceptionMessage">([^<]*)</.exec(text) || /<title>([^<]*)<\/title>/i.exec(text);
            return "The action failed: " + (m ? m[1].replace(/&#(\d+);/g, function (e, n) { return String.fromCharCode(+n); })
                .replace(/&quot;/g, "\"").replace(/&lt;/g, "<").replace(/&gt;/g, ">").replace(/&amp;/g, "&") : status);
        }
        if (/json/.test(type) || /^\s*[\{\["]/.test(text)) {
            try { o = JSON.parse(text); } catch (e) { return text; }
            if (o === null || typeof o !== "object") return o === true ? "Done." : o === false ? "Not done." : String(o);
            m = o.message || o.Message || o.msg || o.strMsg || o.parseErrorMsg || o.error || (typeof o.result === "string" ? o.result : "");
            if (o.success === false || o.result === false || o.isValid === false) return m || "Not done.";
            if (m || o.success === true || o.result === true) return m || "Done.";
            // A list of records (a search's results): each record's values, a line each.
            var found = records(o);
            if (found) return found.length ? found.map(function (x) { return outcome(status, type, JSON.stringify(x)); }).join("\n") : "No records.";
            // An answer of values only: its simple values, named (an empty one, such as no error, says nothing; those of a
            // set of named values, such as id: name, too).
            var simple = function (v) { return v === null || typeof v !== "object"; };
            return Object.keys(o).filter(function (k) { return simple(o[k]) ? o[k] !== "" : !Array.isArray(o[k]); })
                .map(function (k) { return k + ": " + (simple(o[k]) ? o[k] : Object.keys(o[k]).map(function (j) { return o[k][j]; }).filter(simple).join(", ")); }).join(", ") || "Done.";
        }
        // A list's choices only (the options that the inactive date's update gives back) are no message: the action is done.
        if (/^\s*(<option\b[^>]*>[^<]*<\/option>\s*)+$/i.test(text)) return "Done.";
        return text.replace(/^\s+|\s+$/g, "") || "Done.";
    }

    // The records an answer lists (its one value, a list of records with ids), else null.
    function records(o) {
        var k = o && typeof o === "object" ? Object.keys(o) : [];
        return k.length === 1 && Array.isArray(o[k[0]]) && o[k[0]].every(function (x) { return x && typeof x === "object" && ("id" in x || "ID" in x); }) ? o[k[0]] : null;
    }

    function trim(s) { return String(s).replace(/^\s+|\s+$/g, ""); }

    // Whether an element is a field of a name (or id), whatever its case, as the model binder reads it.
    function named(e, field) { return [e.name, e.id].some(function (n) { return !!n && n.toLowerCase() === field.toLowerCase(); }); }

    // A form's fields of a name (or id): their values, a box or choice that is not ticked giving none.
    function fieldValues(form, field) {
        var els = [].filter.call(form.elements, function (e) { return named(e, field); });
        if (!els.length) return null;
        var vals = els.filter(function (e) { return !/^(checkbox|radio)$/.test(e.type) || e.checked; }).map(function (e) { return trim(e.value); });
        return vals.length ? vals : [""];
    }

    // A form's fields as its actions read them: a list of ticked boxes of a name (more than one box) as one value, joined by commas.
    function formData(form) {
        var data = new FormData(form), boxes = {};
        [].forEach.call(form.elements, function (e) { if (e.type === "checkbox" && e.name) boxes[e.name] = (boxes[e.name] || 0) + 1; });
        Object.keys(boxes).forEach(function (n) { if (boxes[n] > 1 && data.has(n)) data.set(n, data.getAll(n).join(",")); });
        return data;
    }

    if (typeof document === "undefined") return { fails: fails, check: check, outcome: outcome, fieldValues: fieldValues };

    function show(form, messages, cls, html) {
        [].forEach.call(form.parentNode.querySelectorAll(".care-outcome"), function (e) { e.parentNode.removeChild(e); });
        if (!messages.length) return;
        var list = document.createElement("ul");
        list.className = "care-outcome " + cls;
        messages.forEach(function (m) { var li = document.createElement("li"); li[html ? "innerHTML" : "textContent"] = m; list.appendChild(li); });
        form.parentNode.insertBefore(list, form);
    }

    // What the page's list offers for a record: the links and buttons of its row (those whose addresses end in its id).
    function actions(record) {
        var id = String("id" in record ? record.id : record.ID), own = function (e) { return new URL(e.getAttribute("href") || e.getAttribute("action"), location.href).pathname.split("/").pop() === id; };
        var row = [].filter.call(document.querySelectorAll("#main table tr"), function (tr) { return [].some.call(tr.querySelectorAll("a[href], form[action]"), own); })[0];
        return row ? " " + [].map.call(row.querySelectorAll("a[href], form[action]"), function (e) { return e.outerHTML; }).join(" ") : "";
    }

    // Calls a form's action from the page; the outcome shows above the form (above the list it is in), and the lists
    // of the page (its tables) are read again; where the page's content has changed shape, all of it.
    function call(form, submitter) {
        var at = function (a) { return submitter && submitter.hasAttribute("form" + a) ? submitter.getAttribute("form" + a) : form.getAttribute(a); };
        var data = formData(form), r = new XMLHttpRequest(), url = at("action") || location.href;
        var get = /^get$/i.test(at("method") || ""), holder = form.parentNode.closest("table") || form;
        if (submitter && submitter.name) data.append(submitter.name, submitter.value);
        if (get) url += (url.indexOf("?") < 0 ? "?" : "&") + new URLSearchParams(data).toString();
        r.open(get ? "GET" : "POST", url);
        r.onload = function () {
            var text = r.responseText, ok = r.status < 400;
            // An answer that is a whole page (a record's form with its errors, or where a redirect led) is shown as the page.
            if (ok && /<html/i.test(text)) {
                if (r.responseURL && r.responseURL !== new URL(url, location.href).href) history.replaceState(null, "", r.responseURL);
                document.open(); document.write(text); document.close(); return;
            }
            var fragment = ok && /^\s*<(?!option\b)/i.test(text), message = fragment ? text : outcome(r.status, r.getResponseHeader("Content-Type") || "", text);
            var found = null;
            try { found = ok && !fragment && records(JSON.parse(text)); } catch (e) { }
            // Fields (not a form or list of their own) that a form's button brings are the form's: they go in before its buttons,
            // in place of its fields of the same names (a count of its lines).
            var part = document.createElement("div");
            part.innerHTML = fragment && submitter && submitter.hasAttribute("formaction") && !/<(form|table)\b/i.test(text) ? text : "";
            if (part.querySelector("input, select, textarea")) {
                [].forEach.call(part.querySelectorAll("[name]"), function (f) {
                    [].slice.call(form.elements).forEach(function (e) { if (e.name === f.name && e.type !== "submit") e.parentNode.removeChild(e); });
                });
                var before = form.querySelector("[type=submit]");
                while (part.firstChild) form.insertBefore(part.firstChild, before && before.parentNode === form ? before : null);
                return;
            }
            var page = new XMLHttpRequest();
            page.open("GET", location.href);
            page.onload = function () {
                var doc = new DOMParser().parseFromString(page.responseText, "text/html"), main = document.getElementById("main"), fresh = doc.getElementById("main");
                // A notice the action left for the page it led to (a list it redirected to) is its message; the answer of a
                // call that was not redirected is shown, whatever notice the page carries.
                var notice = [].filter.call(doc.querySelectorAll("p.notice"), function (p) { return !p.closest("#main"); })[0];
                if (fragment && notice && r.responseURL && r.responseURL !== new URL(url, location.href).href) { message = notice.textContent; fragment = false; }
                if (page.status === 200 && main && fresh) {
                    var lists = function (e) { return [].filter.call(e.querySelectorAll("table"), function (t) { return !t.parentNode.closest("table"); }); };
                    var old = lists(main), now = lists(fresh);
                    if (old.length === now.length) old.forEach(function (t, i) {
                        var copy = document.importNode(now[i], true);
                        t.parentNode.replaceChild(copy, t);
                        if (t === holder) holder = copy;
                    });
                    else main.innerHTML = fresh.innerHTML;
                    if (!main.contains(holder)) holder = main.firstElementChild || main;
                    applyProperties();
                }
                // A list of records found shows each with what the page's list offers for it.
                if (found && found.length) return show(holder, found.map(function (x) { var e = document.createElement("span"); e.textContent = outcome(r.status, "application/json", JSON.stringify(x)); return e.innerHTML + actions(x); }), "notice", true);
                show(holder, [message], ok ? "notice" : "errors", fragment);
            };
            page.send();
        };
        r.send(get ? null : data);
    }

    // Calls an action with a form's fields (and the submit button's, and those a "with" map names) by GET or POST;
    // done(answer) receives the answer read as JSON where it is, else its text.
    function ask(url, get, form, submitter, map, done) {
        var data = form ? formData(form) : new FormData(), r = new XMLHttpRequest();
        if (submitter && submitter.name) data.append(submitter.name, submitter.value);
        Object.keys(map || {}).forEach(function (p) {
            var f = map[p], v = f.charAt(0) === "=" ? f.substring(1) : (form && fieldValues(form, f)) || [""];
            if (typeof v !== "string") v = form && [].filter.call(form.elements, function (e) { return named(e, f) && e.type === "checkbox"; }).length > 1 ? v.join(",") : v[0];
            data.delete(p); data.append(p, v);
        });
        if (get) url += (url.indexOf("?") < 0 ? "?" : "&") + new URLSearchParams(data).toString();
        r.open(get ? "GET" : "POST", url);
        r.onload = function () {
            var a = r.responseText;
            try { a = JSON.parse(a); } catch (e) { }
            done(a, r.status);
        };
        r.send(get ? null : data);
    }

    // Whether a check's answer (or its key) flags a problem; a text that is not a yes, no or number is a message.
    function flags(v) {
        if (v === null || v === undefined) return false;
        if (typeof v === "boolean") return v;
        if (typeof v === "number") return v > 0;
        if (typeof v === "object") return v.success === false || v.isValid === false || v.result === false || v.valid === false || v.error === true;
        v = trim(v);
        if (/^true$/i.test(v)) return true;
        if (/^(false|0|)$/i.test(v)) return false;
        return isNumber(v) ? +v > 0 : true;
    }

    function words(a, c) {
        var m = typeof a === "string" && !/^(true|false|-?[\d.]+)$/i.test(trim(a)) ? a
            : a && typeof a === "object" ? [a[c.says], a.message, a.Message, a.msg, a.strMsg, a.error].filter(function (x) { return typeof x === "string" && trim(x); })[0] : "";
        return trim(String((m && !/<html/i.test(m) ? m : "") || c.message || "Not allowed.").replace(/<br\s*\/?>/gi, " ").replace(/<[^>]*>/g, ""));
    }

    // Runs a form's checks in turn; go() when none flags a problem.
    function runChecks(form, submitter, checks, go) {
        var i = 0;
        (function next() {
            if (i >= checks.length) return go();
            var c = checks[i++];
            if (c.when && /^0?$/.test((fieldValues(form, c.when) || [""])[0])) return next();
            ask(c.url, c.get, form, submitter, c["with"], function (a, status) {
                if (status >= 400) return show(form, [outcome(status, "", typeof a === "string" ? a : "")], "errors");
                var v = c.flag && a && typeof a === "object" ? a[c.flag] : a;
                var bad = c.ok && (v === null || typeof v !== "object") ? !flags(v) : flags(v);
                if (bad && !(c.allow && a && a[c.allow])) return show(form, [words(a, c)], "errors");
                next();
            });
        })();
    }

    // Fills an element marked data-fill from its action's answer.
    function fill(el) {
        var form = el.form || el.closest("form");
        if (form && (el.getAttribute("data-when") || "").split(/\s+/).some(function (f) { return f && !(fieldValues(form, f) || [""])[0]; })) return;
        ask(el.getAttribute("data-fill"), el.hasAttribute("data-get"), form, null, JSON.parse(el.getAttribute("data-with") || "{}"), function (a, status) {
            var key = el.getAttribute("data-key"), v = key && a && typeof a === "object" ? a[key] : a, was = el.value;
            if (typeof v === "string" && /^\/Date\((-?\d+)\)\/$/.test(v)) { var d = new Date(+/-?\d+/.exec(v)[0]); v = (d.getMonth() + 1) + "/" + d.getDate() + "/" + d.getFullYear(); }
            if (status >= 400) return show(form || el, [outcome(status, "", typeof a === "string" ? a : "")], "errors");
            if (el.tagName === "SELECT" && v !== null && v !== undefined && typeof v !== "object" && !/^\s*</.test(String(v))) { if ([].some.call(el.options, function (o) { return o.value === String(v); })) el.value = v; }
            else if (/^(SELECT|DATALIST)$/.test(el.tagName) && !(typeof v === "string" && /^\s*</.test(v))) {
                [].slice.call(el.options).forEach(function (o, n) { if (n > 0 || o.value !== "") el.removeChild(o); });
                // A map of choices gives its keys and values; a list's map of names to IDs (not a datalist's), the IDs as the values.
                (Array.isArray(v) ? v : v && typeof v === "object" ? Object.keys(v).map(function (k) {
                    return el.tagName === "SELECT" && !isNumber(k) && isNumber(String(v[k])) ? { Value: v[k], Text: k } : { Value: k, Text: v[k] };
                }) : []).forEach(function (item) {
                    var o = document.createElement("option"), k = item && typeof item === "object" ? Object.keys(item) : [];
                    var pick = function (names, other) { for (var j = 0; j < names.length; j++) if (item[names[j]] !== undefined && item[names[j]] !== null) return item[names[j]]; return other; };
                    o.value = k.length ? pick(["Value", "value", "ID", "Id", "id"], item[k[0]]) : item;
                    // Its text, else its second value, unless that is another record's ID (an invoice's transaction type): its value then.
                    o.textContent = k.length ? pick(["Text", "text", "Name", "name", "Description"], k.length < 2 || /ID$/.test(k[1]) ? o.value : item[k[1]]) : item;
                    o.selected = !!(k.length && item.Selected);
                    el.appendChild(o);
                });
            } else if (/^(INPUT|TEXTAREA)$/.test(el.tagName)) el.value = v === null || v === undefined ? "" : typeof v === "object" ? JSON.stringify(v) : String(v);
            else if (typeof v === "string" && /^\s*</.test(v)) el.innerHTML = v;
            else el.textContent = typeof v === "string" ? v : outcome(status, "application/json", JSON.stringify(v));
            if (/^(INPUT|SELECT|TEXTAREA)$/.test(el.tagName) && el.value !== was) el.dispatchEvent(new Event("change", { bubbles: true }));
        });
    }

    // The custom-property rules that set a field up: locked, not visible, a default value.
    function applyProperties() {
        (window.careRules || []).forEach(function (rule) {
            var byId = document.getElementById(rule.Field);
            [].concat([].slice.call(document.getElementsByName(rule.Field)), byId ? [byId] : []).forEach(function (e) {
                if (rule.Kind === "SetLockedProperty") e.readOnly = true;
                if (rule.Kind === "SetVisibleProperty") {
                    e.style.display = "none";
                    [].forEach.call(document.querySelectorAll("label[for='" + e.id + "']"), function (l) { l.style.display = "none"; });
                }
                if (rule.Kind === "SetDefaultValueProperty" && e.value === "" && e.type !== "hidden") e.value = rule.Message;
            });
        });
    }

    document.addEventListener("submit", function (e) {
        var form = e.target;
        if (e.defaultPrevented) return;
        // A form marked novalidate (a search) is not checked against the rules of the records it finds, nor one sent by a button
        // against the rules of the fields that the button names in data-novalidate (a print that needs none of what the page's other actions require of them).
        var skip = ((e.submitter && e.submitter.getAttribute("data-novalidate")) || "").toLowerCase().split(/\s+/);
        var messages = form.noValidate ? [] : check((window.careRules || []).concat(JSON.parse(form.getAttribute("data-rules") || "[]")), function (f) { return skip.indexOf(f.toLowerCase()) < 0 ? fieldValues(form, f) : null; }, function (f) {
            return [].some.call(form.elements, function (el) { return named(el, f) && el.hasAttribute("data-required"); });
        });
        // A field marked data-required (a value the record or action cannot leave empty) is refused empty, whether or not a rule names it.
        if (!messages.length) messages = [].filter.call(form.elements, function (el) { return el.hasAttribute("data-required") && trim(el.value) === ""; }).map(function (el) {
            return trim(el.labels && el.labels.length ? el.labels[0].textContent : el.name) + " is required.";
        });
        show(form, messages, "errors");
        if (messages.length) { e.preventDefault(); return; }
        var checks = JSON.parse((e.submitter && e.submitter.getAttribute("data-checks")) || form.getAttribute("data-checks") || "[]");
        if (checks.length && !form.careChecked) {
            e.preventDefault();
            var sub = e.submitter;
            runChecks(form, sub, checks, function () {
                if (form.hasAttribute("data-call") || (sub && sub.hasAttribute("data-call"))) return call(form, sub);
                form.careChecked = true;
                form.requestSubmit(sub);
            });
            return;
        }
        form.careChecked = false;
        if (form.hasAttribute("data-call") || (e.submitter && e.submitter.hasAttribute("data-call"))) { e.preventDefault(); call(form, e.submitter); }
    });
    function refill(e) {
        var t = e.target, scope = t.form || document;
        [].forEach.call(scope.querySelectorAll("[data-fill][data-on]"), function (el) {
            if (el !== t && el.getAttribute("data-on").split(/\s+/).some(function (f) { return f && named(t, f); })) fill(el);
        });
    }
    document.addEventListener("change", refill);
    document.addEventListener("click", function (e) { if (e.target.type === "button") refill(e); });
    var unsaved = false;
    document.addEventListener("change", function (e) { if (e.target.form && !e.target.form.hasAttribute("data-call")) unsaved = true; });
    document.addEventListener("submit", function (e) { if (!e.defaultPrevented) unsaved = false; });
    window.addEventListener("beforeunload", function (e) { if (unsaved && document.body.hasAttribute("data-unsaved")) { e.preventDefault(); e.returnValue = ""; } });
    document.addEventListener("DOMContentLoaded", applyProperties);
    return { fails: fails, check: check, outcome: outcome, fieldValues: fieldValues };
})();
