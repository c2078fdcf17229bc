' Stand-in for GrapeCity ActiveReports, written from the project's callers: the plain text work of
' the stand-in engine: OutputFormat formatting, the few CSS keys it honours (font-size, text-align),
' word wrapping with Helvetica's average widths, RTF to plain text, and the DataField expressions
' the designers write ("=[A] + "" "" + [B]", "=[A]+', '+[B]", "=A+B+C", "=1").
Imports System.Globalization
Imports System.Text
Imports System.Text.RegularExpressions

Namespace GrapeCity.ActiveReports

    ''' <summary>
    ''' Turns report values into text and works out simple layout for the report engine. Format
    ''' applies a format string in a culture and first converts strings to numbers or dates when a
    ''' format is given. Css reads style keys, and TextWidth and Wrap estimate widths and break text
    ''' into lines. PlainFromRtf strips RTF down to plain text. Evaluate runs a DataField expression
    ''' through a recursive parser that binds &amp; loosest, then + and -, then * and /, with
    ''' brackets, quoted strings, numbers, field names and calls at the bottom.
    ''' </summary>
    Friend Module ReportText

        Public Function Format(value As Object, fmt As String, culture As CultureInfo) As String
            If value Is Nothing OrElse TypeOf value Is DBNull Then Return ""
            Dim c = If(culture, CultureInfo.CurrentCulture)
            If Not String.IsNullOrEmpty(fmt) AndAlso TypeOf value Is String Then
                Dim d As Decimal, t As Date
                If Decimal.TryParse(CStr(value), NumberStyles.Any, c, d) Then
                    value = d
                ElseIf Date.TryParse(CStr(value), c, DateTimeStyles.None, t) Then
                    value = t
                End If
            End If
            If TypeOf value Is IFormattable Then
                Try
                    Return DirectCast(value, IFormattable).ToString(If(String.IsNullOrEmpty(fmt), Nothing, fmt), c)
                Catch ex As FormatException
                    ' A format the value's type does not take leaves the value as it is.
                End Try
            End If
            Return value.ToString()
        End Function

        Public Function IsTrue(value As Object) As Boolean
            If value Is Nothing OrElse TypeOf value Is DBNull Then Return False
            If TypeOf value Is Boolean Then Return CBool(value)
            Dim d As Decimal
            If TryNumber(value, d) Then Return d <> 0
            Dim s = value.ToString().Trim().ToLowerInvariant()
            Return s = "true" OrElse s = "yes" OrElse s = "y"
        End Function

        Public Function TryNumber(value As Object, ByRef d As Decimal) As Boolean
            If value Is Nothing OrElse TypeOf value Is DBNull OrElse TypeOf value Is Date Then Return False
            If TypeOf value Is String Then Return Decimal.TryParse(CStr(value), NumberStyles.Any, CultureInfo.CurrentCulture, d)
            Select Case Type.GetTypeCode(value.GetType())
                Case TypeCode.Boolean, TypeCode.Byte, TypeCode.SByte, TypeCode.Int16, TypeCode.UInt16, TypeCode.Int32, TypeCode.UInt32,
                     TypeCode.Int64, TypeCode.UInt64, TypeCode.Single, TypeCode.Double, TypeCode.Decimal
                    Try
                        d = Convert.ToDecimal(value)
                        Return True
                    Catch ex As OverflowException
                        Return False
                    End Try
            End Select
            Return False
        End Function

        ''' <summary>
        ''' The first declaration of a key is the one returned, unlike CSS, where a later
        ''' declaration of the same property overrides an earlier one.
        ''' </summary>
        Public Function Css(style As String, key As String) As String
            If String.IsNullOrEmpty(style) Then Return Nothing
            For Each part In style.Split(";"c)
                Dim i = part.IndexOf(":"c)
                If i > 0 AndAlso part.Substring(0, i).Trim().Equals(key, StringComparison.OrdinalIgnoreCase) Then Return part.Substring(i + 1).Trim()
            Next
            Return Nothing
        End Function

        Public Function FontSize(style As String) As Single
            Dim s = Css(style, "font-size")
            Dim v As Single
            If s IsNot Nothing AndAlso Single.TryParse(s.ToLowerInvariant().Replace("pt", ""), NumberStyles.Float, CultureInfo.InvariantCulture, v) AndAlso v > 0 Then Return v
            Return 10
        End Function

        Public Function Align(style As String) As Integer
            Select Case If(Css(style, "text-align"), "").ToLowerInvariant()
                Case "center" : Return 1
                Case "right" : Return 2
            End Select
            Return 0
        End Function

        ' Width in inches, from Helvetica's rough widths per kind of character.
        Public Function TextWidth(text As String, size As Single) As Single
            Dim em As Single = 0
            For Each ch In text
                If Char.IsDigit(ch) Then
                    em += 0.556F
                ElseIf ch = " "c Then
                    em += 0.278F
                ElseIf Char.IsUpper(ch) Then
                    em += 0.667F
                ElseIf Char.IsLower(ch) Then
                    em += 0.5F
                Else
                    em += 0.333F
                End If
            Next
            Return em * size / 72
        End Function

        Public Function Wrap(text As String, width As Single, size As Single) As List(Of String)
            Dim lines As New List(Of String)
            For Each para In text.Replace(vbCrLf, vbLf).Replace(vbCr, vbLf).Split(vbLf(0))
                Dim line = ""
                For Each word In para.Split(" "c)
                    Dim candidate = If(line = "", word, line & " " & word)
                    If line = "" OrElse TextWidth(candidate, size) <= width Then
                        line = candidate
                    Else
                        lines.Add(line)
                        line = word
                    End If
                Next
                lines.Add(line)
            Next
            Return lines
        End Function

        Public Function PlainFromRtf(rtf As String) As String
            If rtf Is Nothing OrElse Not rtf.TrimStart().StartsWith("{\rtf") Then Return rtf
            Dim s = Regex.Replace(rtf, "\{\\(\*|fonttbl|colortbl|stylesheet|info)[^{}]*(\{[^{}]*\}[^{}]*)*\}", "")
            s = Regex.Replace(s, "\\par[d]?\b ?", vbLf)
            s = Regex.Replace(s, "\\'([0-9a-fA-F]{2})", Function(m) ChrW(Convert.ToInt32(m.Groups(1).Value, 16)).ToString())
            s = Regex.Replace(s, "\\[a-zA-Z]+-?\d* ?", "")
            Return s.Replace("{", "").Replace("}", "").Trim()
        End Function

        ' Evaluates a DataField expression (the text after "=") over the report's fields.
        Public Function Evaluate(expr As String, lookup As Func(Of String, Object)) As Object
            Try
                Dim p As New ExprParser(expr, lookup)
                Return p.Concat()
            Catch ex As Exception
                Return Nothing
            End Try
        End Function

        Private Class ExprParser
            Private ReadOnly s As String
            Private ReadOnly lookup As Func(Of String, Object)
            Private pos As Integer

            Public Sub New(s As String, lookup As Func(Of String, Object))
                Me.s = s
                Me.lookup = lookup
            End Sub

            Private Function Peek() As Char
                While pos < s.Length AndAlso Char.IsWhiteSpace(s(pos))
                    pos += 1
                End While
                Return If(pos < s.Length, s(pos), ChrW(0))
            End Function

            ' a & b joins the two as text, after the arithmetic on each side.
            Public Function Concat() As Object
                Dim v = Sum()
                While Peek() = "&"c
                    pos += 1
                    v = Format(v, Nothing, Nothing) & Format(Sum(), Nothing, Nothing)
                End While
                Return v
            End Function

            Private Function Sum() As Object
                Dim v = Product()
                While Peek() = "+"c OrElse Peek() = "-"c
                    Dim op = s(pos)
                    pos += 1
                    Dim r = Product()
                    If op = "+"c AndAlso (TypeOf v Is String OrElse TypeOf r Is String) Then
                        v = Format(v, Nothing, Nothing) & Format(r, Nothing, Nothing)
                    Else
                        v = Arith(v, op, r)
                    End If
                End While
                Return v
            End Function

            Private Function Product() As Object
                Dim v = Atom()
                While Peek() = "*"c OrElse Peek() = "/"c
                    Dim op = s(pos)
                    pos += 1
                    v = Arith(v, op, Atom())
                End While
                Return v
            End Function

            Private Shared Function Arith(a As Object, op As Char, b As Object) As Object
                Dim x, y As Decimal
                TryNumber(a, x)
                TryNumber(b, y)
                Select Case op
                    Case "+"c : Return x + y
                    Case "-"c : Return x - y
                    Case "*"c : Return x * y
                    Case Else : Return If(y = 0, CObj(DBNull.Value), x / y)
                End Select
            End Function

            Private Function Atom() As Object
                Dim c = Peek()
                If c = "("c Then
                    pos += 1
                    Dim v = Concat()
                    Peek()
                    pos += 1
                    Return v
                ElseIf c = "-"c Then
                    pos += 1
                    Return Arith(0D, "-"c, Atom())
                ElseIf c = """"c OrElse c = "'"c Then
                    Dim sb As New StringBuilder()
                    pos += 1
                    While pos < s.Length
                        If s(pos) = c Then
                            If pos + 1 < s.Length AndAlso s(pos + 1) = c Then
                                sb.Append(c)
                                pos += 2
                                Continue While
                            End If
                            pos += 1
                            Exit While
                        End If
                        sb.Append(s(pos))
                        pos += 1
                    End While
                    Return sb.ToString()
                ElseIf c = "["c Then
                    Dim e = s.IndexOf("]"c, pos)
                    Dim name = s.Substring(pos + 1, e - pos - 1)
                    pos = e + 1
                    Return lookup(name)
                ElseIf Char.IsDigit(c) OrElse c = "."c Then
                    Dim start = pos
                    While pos < s.Length AndAlso (Char.IsDigit(s(pos)) OrElse s(pos) = "."c)
                        pos += 1
                    End While
                    Return Decimal.Parse(s.Substring(start, pos - start), CultureInfo.InvariantCulture)
                ElseIf Char.IsLetter(c) OrElse c = "_"c Then
                    Dim start = pos
                    While pos < s.Length AndAlso (Char.IsLetterOrDigit(s(pos)) OrElse s(pos) = "_"c OrElse s(pos) = "."c)
                        pos += 1
                    End While
                    Dim name = s.Substring(start, pos - start)
                    If Peek() <> "("c Then Return lookup(name)
                    ' nz(value, default): the default where value is null; isnull(value); iif(condition, then, else);
                    ' Field.Method(...): the method of the field's value, as LastName.Trim().
                    pos += 1
                    Dim args As New List(Of Object)
                    If Peek() <> ")"c Then args.Add(Concat())
                    While Peek() = ","c
                        pos += 1
                        args.Add(Concat())
                    End While
                    Peek()
                    pos += 1
                    Dim dot = name.LastIndexOf("."c)
                    If dot > 0 Then Return CallByName(lookup(name.Substring(0, dot)), name.Substring(dot + 1), CallType.Method, args.ToArray())
                    Select Case name.ToLowerInvariant()
                        Case "nz"
                            Return If(args(0) Is Nothing OrElse TypeOf args(0) Is DBNull, If(args.Count > 1, args(1), ""), args(0))
                        Case "isnull"
                            Return args(0) Is Nothing OrElse TypeOf args(0) Is DBNull
                        Case "iif"
                            Return If(IsTrue(args(0)), args(1), args(2))
                    End Select
                End If
                Throw New FormatException(s)
            End Function
        End Class

    End Module

End Namespace
