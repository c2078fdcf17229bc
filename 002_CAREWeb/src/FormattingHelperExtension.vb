' Provides HtmlHelper extension functions that views call to turn raw values into display text:
' dates, times, month-year labels, rounded amounts, phone, SSN and ZIP masks, line breaks and
' tabs, plus two that build label-input and mailto markup. The functions share no state and do not
' call one another. Most map a null or empty input to an empty string, and the masks work by
' converting the string to a number, which throws when a string of the expected length is not
' numeric.
Imports System.Web.Mvc
Imports System.Text.RegularExpressions
Public Module FormattingHelperExtension
    ' Make sure quotes are escaped in the text for pasting into controls
    <System.Runtime.CompilerServices.Extension()> _
    Public Function EscapeQuotes(ByVal helper As System.Web.Mvc.HtmlHelper, InputString As String) As String

        ' A Nothing input comes back as Nothing, not as an empty string; single quotes are left
        ' untouched.
        If InputString IsNot Nothing Then
            Return InputString.Replace(ControlChars.Quote, "&quot;")
        Else
            Return InputString
        End If

    End Function

    <System.Runtime.CompilerServices.Extension()> _
    Public Function FormatDate(ByVal helper As System.Web.Mvc.HtmlHelper,
                               Optional ByRef DateValue As System.Nullable(Of DateTime) = Nothing,
                               Optional ByRef Display As String = "") As String

        ' Comparing with Nothing tests against DateTime's default value, so both a null and the
        ' default date fall back to Display, which defaults to an empty string.
        If DateValue.HasValue = True AndAlso DateValue.Value <> nothing Then
            Return DateValue.Value.ToShortDateString()
        Else
            Return Display
        End If

    End Function

    <System.Runtime.CompilerServices.Extension()> _
    Public Function FormatDecimal(ByVal helper As System.Web.Mvc.HtmlHelper, Optional Amount As System.Nullable(Of Decimal) = 0) As String
        ' Math.Round on a Decimal rounds halves to even, and negatives drop the sign and are
        ' wrapped in parentheses: -3.456 gives "(3.46)", 2.125 gives "2.12".
        If Amount.HasValue Then
            Dim NonMonetaryAmount = Math.Round(Amount.Value, 2)
            If NonMonetaryAmount >= 0 Then
                Return NonMonetaryAmount.ToString()
            Else
                Return "(" & Math.Abs(NonMonetaryAmount).ToString() & ")"
            End If
        Else
            Return ""
        End If
    End Function

    <System.Runtime.CompilerServices.Extension()> _
    Public Function FormatMoney(ByVal helper As System.Web.Mvc.HtmlHelper, Optional MonetaryAmount As System.Nullable(Of Decimal) = 0) As String
        ' Uses the same rounding as FormatDecimal, with the dollar sign inside the parentheses:
        ' -12.345 rounds to -12.34 and gives "($12.34)".
        If MonetaryAmount.HasValue Then
            Dim RetVal = Math.Round(MonetaryAmount.Value, 2)
            If ((RetVal >= 0)) Then
                Return "$" & RetVal.ToString
            Else
                Return "($" & Math.Abs(RetVal).ToString() & ")"
            End If
        Else
            Return ""
        End If
    End Function

    <System.Runtime.CompilerServices.Extension()> _
    Public Function FormatMonthYear(ByVal helper As System.Web.Mvc.HtmlHelper, MonthValue As Integer, YearValue As Integer, Optional AbbreviateMonth As Boolean = False) As String
        ' Day 1 only serves to build a valid date; a month outside 1 to 12 throws. Month names
        ' follow the current culture, so month 3 gives "Mar" or "March" before the comma and the
        ' four-digit year.
        Dim RetVal = New DateTime(YearValue, MonthValue, 1)
        If AbbreviateMonth = True Then
            Return String.Format("{0}, {1}", RetVal.ToString("MMM"), RetVal.ToString("yyyy"))
        Else
            Return String.Format("{0}, {1}", RetVal.ToString("MMMM"), RetVal.ToString("yyyy"))
        End If
    End Function

    <System.Runtime.CompilerServices.Extension()> _
    Public Function FormatPhone(ByVal helper As System.Web.Mvc.HtmlHelper, Optional ByRef PhoneString As String = "") As String
        ' In VB, Nothing compares equal to "", so it also yields an empty string. Only 7- or
        ' 10-character strings are masked, for example "5551234" gives "555-1234"; any other
        ' length is returned as given.
        If PhoneString <> "" Then
            If PhoneString.Length = 7 Then
                Return CType(PhoneString, Long).ToString("###-####")
            ElseIf PhoneString.Length = 10 Then
                Return CType(PhoneString, Long).ToString("(###) ###-####")
            Else
                Return PhoneString
            End If
        Else
            Return ""
        End If
    End Function

    <System.Runtime.CompilerServices.Extension()> _
    Public Function FormatReturns(ByVal helper As System.Web.Mvc.HtmlHelper, Optional ByRef InputString As String = "") As String
        Dim RegEx As System.Text.RegularExpressions.Regex
        ' Each line feed becomes a break tag while a carriage return before it stays; the text is
        ' not HTML-encoded here.
        RegEx = New System.Text.RegularExpressions.Regex("\n")
        If InputString <> "" Then
            Return RegEx.Replace(InputString, "<br />")
        Else
            Return ""
        End If
    End Function

    <System.Runtime.CompilerServices.Extension()> _
    Public Function FormatTabs(ByVal helper As System.Web.Mvc.HtmlHelper, Optional ByRef InputString As String = "") As String
        Dim RegEx As System.Text.RegularExpressions.Regex
        RegEx = New System.Text.RegularExpressions.Regex("\t")
        If InputString <> "" Then
            ' Each tab becomes five non-breaking spaces.
            Return RegEx.Replace(InputString, "&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;")
        Else
            Return ""
        End If
    End Function


    <System.Runtime.CompilerServices.Extension()> _
    Public Function FormatSSN(ByVal helper As System.Web.Mvc.HtmlHelper, Optional ByRef SSNString As String = "") As String
        If SSNString <> "" Then
            ' Removing hyphens lets both dashed and undashed forms reach the nine-digit check. The
            ' leading zeros in the mask restore zeros lost in the Long conversion: "012345678"
            ' becomes 12345678 and then "012-34-5678".
            Dim SSNNoHypen As String = SSNString.Replace("-", "")
            Dim SSNFormat As String

            If SSNNoHypen.Length = 9 Then
                SSNFormat = String.Format("{0:00#-##-####}", CType(SSNNoHypen, Long))
                Return SSNFormat
            Else
                Return SSNString
            End If
        Else
            Return ""
        End If
    End Function

    <System.Runtime.CompilerServices.Extension()> _
    Public Function FormatTime(ByVal helper As System.Web.Mvc.HtmlHelper, Optional ByRef DateString As System.Nullable(Of DateTime) = Nothing) As String
        ' HasValue is already true here, so the Date.Now fallback is never used; output follows
        ' the culture's short time pattern.
        If DateString.HasValue = True Then
            Return DateString.GetValueOrDefault(Date.Now).ToShortTimeString()
        Else
            Return ""
        End If
    End Function

    <System.Runtime.CompilerServices.Extension()> _
    Public Function FormatZipCode(ByVal helper As System.Web.Mvc.HtmlHelper, Optional ByRef ZipCode As String = Nothing) As String
        If ZipCode IsNot Nothing Then
            ' Hyphens and spaces are stripped first, so "01234-5678" becomes "012345678", which is
            ' converted to Integer and masked back to "01234-5678". Other lengths return the
            ' stripped text, so "01234 " comes back as "01234".
            Dim ZipNoHypen As String = ZipCode.Replace("-", "").ToString()
            ZipNoHypen = ZipNoHypen.Replace(" ", "").ToString

            If Trim(ZipNoHypen).Length = 9 Then
                Return String.Format("{0:00000-####}", CType(ZipNoHypen, Integer))
            Else
                Return ZipNoHypen
            End If
        Else
            Return ""
        End If
    End Function

    <System.Runtime.CompilerServices.Extension()> _
    Public Function LabelText(ByVal helper As System.Web.Mvc.HtmlHelper, fieldName As String, labelDisplay As String) As MvcHtmlString
        ' Every inserted piece passes through helper.Encode, including the ViewData entry named by
        ' fieldName that fills the value. The field name serves as both name and id, which is what
        ' the label's for attribute points at.
        Return MvcHtmlString.Create(String.Format("<label for=""{0}"">{1}</label><input type=""text"" name=""{2}"" id=""{2}"" value=""{3}"" />", helper.Encode(fieldName), helper.Encode(labelDisplay), helper.Encode(fieldName), helper.Encode(helper.ViewData(fieldName))))
    End Function
    <System.Runtime.CompilerServices.Extension()> _
    Public Function FormatMailTo(ByVal helper As System.Web.Mvc.HtmlHelper, EmailAddress As String) As MvcHtmlString
        ' The encoded address fills both the mailto target and the link text.
        Return MvcHtmlString.Create(String.Format("<a href=""mailto:{0}"">{0}</a>", helper.Encode(EmailAddress)))
    End Function

End Module
