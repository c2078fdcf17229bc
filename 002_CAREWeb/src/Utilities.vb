' Shared helpers for the web application. They cover database lookups (the next ID from a stored
' procedure, holiday checks, a seat count read from a license setting), age and month arithmetic,
' a reversible keyed string scramble, and formatting of names, addresses, phones, zip codes and
' SSNs. Posted form values go through FixDataType to be coerced by a numeric type code, then
' through DefaultIfEmpty or ReplaceValue so blanks become defaults or DBNull, and finally into
' SqlParameters; GenerateProviderPaymentHistorySQLParameters shows this chain and
' FindParameterValue reads the values back. StrEncode and StrDecode only round-trip when called
' with the same two keys and salt flag, because the decoder undoes the encoder's passes in exact
' reverse order.
Imports CAREData
Imports System.Data.Entity
Imports System.Data.Entity.Core.Objects
Imports System.Web
Imports System.Web.Mvc

Public Module Utilities
    Function GetNextID(ByVal fieldName As String) As Long
        Dim dbUtil As New CAREData.DatabaseUtilities
        Dim paramList As New List(Of SqlClient.SqlParameter)
        Dim parID As New SqlClient.SqlParameter

        paramList.Add(New SqlClient.SqlParameter("@FieldName", fieldName))
        ' @ID must be an Output parameter so the procedure can write the new value back; it is
        ' typed Int32, so IDs beyond the Int32 range cannot come through it.
        parID.Direction = ParameterDirection.Output
        parID.DbType = DbType.Int32
        parID.ParameterName = "@ID"
        paramList.Add(parID)

        Return dbUtil.ExecuteProcedureReturnOutput("spGetNextID", paramList.ToArray)

    End Function

    ''' <summary>
    ''' ApplicationPath is "/" at the site root and has no trailing slash in a virtual directory.
    ''' Adding a slash only in the second case means the result always ends in exactly one slash,
    ''' e.g. "/CARE" becomes "/CARE/" while "/" stays "/".
    ''' </summary>
    Public Function GetAppNamePath() As String
        Dim AppNameView As String
        Dim AppNamepath As String = HttpContext.Current.Request.ApplicationPath
        If AppNamepath = "/" Then
            AppNameView = AppNamepath
        Else
            AppNameView = AppNamepath & "/"
        End If

        Return AppNameView
    End Function

    Public Function IsHoliday(ByVal CalendarDate As Date) As Boolean

        Dim holiday As CAREData.Holiday = Nothing
        ' The query runs through FirstOrDefault inside the Using block, so it executes before the
        ' context is disposed. Only the presence of a matching row matters.
        Using db As New CAREData.CAREEntities

            holiday = (From e In db.Holidays
                          Where e.Date = CalendarDate).FirstOrDefault

        End Using

        If holiday Is Nothing Then

            Return False

        Else

            Return True

        End If

    End Function

    Public Function CalculateAge(ByVal birthDate As DateTime) As Single
        Return CalculateAge(birthDate, DateTime.Today)
    End Function

    ''' <summary>
    ''' Returns age as whole years plus the fraction of a year since the last birthday. Example: a
    ''' birthday in June with asOfDate in March, 20 calendar years later, in a year holding Feb 29.
    ''' That gives iYears = 19, 274 days since last June's birthday, and a 366-day year, so about
    ''' 19.75.
    ''' </summary>
    Public Function CalculateAge(ByVal birthDate As DateTime, ByVal asOfDate As DateTime) As Single

        Dim fNextBd As Date
        Dim iYearHasdays As Integer
        Dim iYears As Integer
        Dim sFraction As Single
        Dim vAge As Single

        ' An asOfDate on or before the birth date gives 0, never a negative age.
        If asOfDate <= birthDate Then Return 0

        ' fNextBd is the birthday in asOfDate's year. For a Feb 29 birthday in a non-leap year,
        ' DateSerial rolls the overflow day into Mar 1.
        fNextBd = DateSerial(DatePart("yyyy", asOfDate), DatePart("m", birthDate), DatePart("d", birthDate))
        ' Number of days in the year ending on asOfDate, 365 or 366; this divides the fraction.
        iYearHasdays = DateDiff("d", DateAdd("yyyy", -1, asOfDate), asOfDate)

        ' The birthday is still ahead this year. DateDiff("yyyy") counts calendar-year boundaries,
        ' so one is taken off, and the fraction is measured from last year's birthday.
        If fNextBd > asOfDate Then
            iYears = DateDiff("yyyy", birthDate, asOfDate) - 1
            sFraction = DateDiff("d", DateAdd("yyyy", -1, fNextBd), asOfDate) / iYearHasdays
        Else
            ' The birthday has been reached, so the year-boundary count is exact and the fraction
            ' runs from this year's birthday.
            iYears = DateDiff("yyyy", birthDate, asOfDate)
            sFraction = DateDiff("d", fNextBd, asOfDate) / iYearHasdays
        End If

        vAge = iYears + sFraction

        Return vAge
    End Function


    ''' <summary>
    ''' MVC checkbox helpers post "true,false" when ticked and "false" when not, so searching for
    ''' "true" covers both cases; Nothing gives False.
    ''' </summary>
    Function GetCheckboxValue(ByVal val As String) As Boolean
        If Not val Is Nothing Then

            Return val.Contains("true")

        End If

        Return False

    End Function

    ''' <summary>
    ''' Reverses StrEncode. It reads the characters last-first, undoes the nine scramble passes in
    ''' reverse order with the same seeds, then drops the four salt characters if fSalt is set. Keys
    ''' or a salt flag that differ from the encoding call give garbage, not an error.
    ''' </summary>
    Function StrDecode(tEncode As String,
                       lEncryptKey1 As Long,
                       lEncryptKey2 As Long,
                       fSalt As Boolean) As String

        Dim lLen As Long
        Dim i As Long
        Dim lPos As Long
        Dim tDecode As String
        Dim abyMatrix() As Long
        Dim lSeed1 As Long
        Dim lSeed2 As Long
        Dim lSeed3 As Long
        Dim lSeed4 As Long
        Dim lSeed5 As Long
        Dim lSeed6 As Long
        Dim lSeed7 As Long
        Dim lSeed8 As Long
        Dim lSeed9 As Long

        '*****************************************
        '* take the incoming string and decode it.
        '*****************************************
        If Not IsNothing(tEncode) Then
            'find length of string
            lLen = Len(tEncode)

            'allocate string space
            tDecode = Space(lLen)
            ' The array is used 1-based to match Mid; element 0 is never touched.
            ReDim abyMatrix(lLen)

            'build seeds
            lSeed1 = 11 + (lEncryptKey2 Mod 233)
            ' These seed formulas must stay identical to those in StrEncode; changing either side
            ' alone breaks every stored encoded value.
            lSeed2 = 7 + (lEncryptKey1 Mod 239)
            lSeed3 = 5 + (lEncryptKey1 Mod 241)
            lSeed4 = 3 + (lEncryptKey2 Mod 251)
            lSeed5 = 13 + (lEncryptKey2 Mod 230)
            lSeed6 = 5 + (lEncryptKey1 Mod 237)
            lSeed7 = 1 + (lEncryptKey1 Mod 245)
            lSeed8 = 9 + (lEncryptKey2 Mod 235)
            lSeed9 = Not (lEncryptKey1 Xor lEncryptKey2) Mod 234

            'ascii translate incoming string, last character first
            lPos = 1
            ' Mirrors the encoder's output loop, which wrote the last element first.
            For i = lLen To 1 Step -1
                abyMatrix(i) = Asc(Mid(tEncode, lPos, 1))
                lPos = lPos + 1
            Next

            'undo the scramble passes in reverse order
            For i = lLen To 2 Step -1
                ' Each undo pass walks the opposite direction to its encoder pass. That way the
                ' neighbours it reads still hold the values the encoder read when it changed this
                ' element, which lets the XOR cancel exactly.
                abyMatrix(i) = abyMatrix(i) Xor ((lSeed9 * abyMatrix(i - 1)) And 255)
            Next
            For i = 1 To lLen - 4
                abyMatrix(i) = abyMatrix(i) Xor abyMatrix(i + 4) Xor ((lSeed8 * abyMatrix(i + 1)) And 255)
            Next
            For i = lLen To 5 Step -1
                abyMatrix(i) = abyMatrix(i) Xor abyMatrix(i - 4) Xor ((lSeed7 * abyMatrix(i - 1)) And 255)
            Next
            For i = 1 To lLen - 3
                abyMatrix(i) = abyMatrix(i) Xor abyMatrix(i + 3) Xor ((lSeed6 * abyMatrix(i + 1)) And 255)
            Next
            For i = lLen To 4 Step -1
                abyMatrix(i) = abyMatrix(i) Xor abyMatrix(i - 3) Xor ((lSeed5 * abyMatrix(i - 1)) And 255)
            Next
            For i = 1 To lLen - 2
                abyMatrix(i) = abyMatrix(i) Xor abyMatrix(i + 2) Xor ((lSeed4 * abyMatrix(i + 1)) And 255)
            Next
            For i = lLen To 3 Step -1
                abyMatrix(i) = abyMatrix(i) Xor abyMatrix(i - 2) Xor ((lSeed3 * abyMatrix(i - 1)) And 255)
            Next
            For i = 1 To lLen - 1
                ' Unlike the other passes, the seed2 pass XORs with the same neighbour, i + 1, in
                ' both terms, as its encoder counterpart does.
                abyMatrix(i) = abyMatrix(i) Xor abyMatrix(i + 1) Xor ((lSeed2 * abyMatrix(i + 1)) And 255)
            Next
            For i = lLen To 2 Step -1
                abyMatrix(i) = abyMatrix(i) Xor abyMatrix(i - 1) Xor ((lSeed1 * abyMatrix(i - 1)) And 255)
            Next

            'ascii string now decoded
            For i = 1 To lLen
                ' Each restored code becomes one character through Chr, rebuilding the string in
                ' the space allocated above.
                Mid(tDecode, i, 1) = Chr(abyMatrix(i))
            Next

            'remove salt
            If fSalt Then
                ' Salt is two characters before and two after the text. For example, a 7-character
                ' result keeps characters 3 to 5.
                StrDecode = Mid(tDecode, 3, Len(tDecode) - 4)
            Else
                StrDecode = tDecode
            End If
        Else
            ' A Nothing input decodes to an empty string rather than failing.
            StrDecode = ""
        End If

    End Function


    ''' <summary>
    ''' Scrambles a string with two numeric keys through nine XOR passes, then writes the result
    ''' reversed. With fSalt set, two salt characters are added at each end first, so the output is
    ''' four characters longer than the input.
    ''' </summary>
    Function StrEncode(tEncode As String,
                       lEncryptKey1 As Long,
                       lEncryptKey2 As Long,
                       fSalt As Boolean) As String

        Dim lLen As Long
        Dim i As Long
        Dim lPos As Long
        Dim tEncoded As String
        Dim abyMatrix() As Long
        Dim lSeed1 As Long
        Dim lSeed2 As Long
        Dim lSeed3 As Long
        Dim lSeed4 As Long
        Dim lSeed5 As Long
        Dim lSeed6 As Long
        Dim lSeed7 As Long
        Dim lSeed8 As Long
        Dim lSeed9 As Long
        Dim tSalt As Long
        Dim bFirst(4) As Char

        ' Unsalted input shorter than 2 characters raises error 14. With salt, the padding
        ' guarantees at least 4 characters.
        If Len(tEncode) < 2 And Not fSalt Then
            Err.Raise(14, "StrEncode procedure", "Out of string space" & vbNewLine & "String given to StrEncode function is less than 2 chars in length.")
        End If

        '****************************
        'if needed, add salts
        '****************************
        If (fSalt = True) Then
            ' Each salt character comes from Rnd, masked to 0–255, so the same text and keys can
            ' encode to different strings; StrDecode discards these characters without reading
            ' them.
            For i = 1 To 4
                tSalt = 100 * (1 + Asc(Mid(bFirst, i, 1))) * Rnd() * 2
                Mid(bFirst, i, 1) = Chr(tSalt And 255)
            Next i
            ' Two salt characters go in front and two behind, matching the Mid(…, 3, Len - 4) in
            ' StrDecode.
            tEncode = Mid$(bFirst, 1, 2) + tEncode + Mid$(bFirst, 3, 2)
        End If

        '****************************
        'Find length of string
        '****************************
        lLen = Len(tEncode)

        '****************************
        'Allocate string space
        '****************************
        tEncoded = Space$(lLen)
        ' 1-based array, as in StrDecode; index 0 is unused.
        ReDim abyMatrix(lLen)

        '****************************
        '  Now build seeds
        '****************************
        lSeed1 = 11 + (lEncryptKey2 Mod 233)
        lSeed2 = 7 + (lEncryptKey1 Mod 239)
        lSeed3 = 5 + (lEncryptKey1 Mod 241)
        lSeed4 = 3 + (lEncryptKey2 Mod 251)
        lSeed5 = 13 + (lEncryptKey2 Mod 230)
        lSeed6 = 5 + (lEncryptKey1 Mod 237)
        lSeed7 = 1 + (lEncryptKey1 Mod 245)
        lSeed8 = 9 + (lEncryptKey2 Mod 235)
        lSeed9 = Not (lEncryptKey1 Xor lEncryptKey2) Mod 234

        '****************************
        ' Now translate the string to its ascii equivalents
        '****************************
        For i = 1 To lLen
            ' Character codes are the working values for all passes below.
            abyMatrix(i) = Asc(Mid(tEncode, i, 1))
        Next i


        '****************************
        '  Now pre-scramble the ascii string
        '****************************
        For i = 2 To lLen
            ' The passes alternate direction and widen the neighbour distance from 1 to 4, so a
            ' change to one character spreads across many output positions. Each pass reads
            ' neighbours it has already updated, which StrDecode relies on when reversing it.
            abyMatrix(i) = abyMatrix(i) Xor abyMatrix(i - 1) Xor ((lSeed1 * abyMatrix(i - 1)) And 255)
        Next i

        For i = lLen - 1 To 1 Step -1
            abyMatrix(i) = abyMatrix(i) Xor abyMatrix(i + 1) Xor ((lSeed2 * abyMatrix(i + 1)) And 255)
        Next i

        For i = 3 To lLen
            abyMatrix(i) = abyMatrix(i) Xor abyMatrix(i - 2) Xor ((lSeed3 * abyMatrix(i - 1)) And 255)
        Next i

        For i = lLen - 2 To 1 Step -1
            abyMatrix(i) = abyMatrix(i) Xor abyMatrix(i + 2) Xor ((lSeed4 * abyMatrix(i + 1)) And 255)
        Next i

        For i = 4 To lLen
            abyMatrix(i) = abyMatrix(i) Xor abyMatrix(i - 3) Xor ((lSeed5 * abyMatrix(i - 1)) And 255)
        Next i

        For i = lLen - 3 To 1 Step -1
            abyMatrix(i) = abyMatrix(i) Xor abyMatrix(i + 3) Xor ((lSeed6 * abyMatrix(i + 1)) And 255)
        Next i

        For i = 5 To lLen
            abyMatrix(i) = abyMatrix(i) Xor abyMatrix(i - 4) Xor ((lSeed7 * abyMatrix(i - 1)) And 255)
        Next i

        For i = lLen - 4 To 1 Step -1
            abyMatrix(i) = abyMatrix(i) Xor abyMatrix(i + 4) Xor ((lSeed8 * abyMatrix(i + 1)) And 255)
        Next i

        For i = 2 To lLen
            ' This last pass mixes in only the previous element and no plain XOR term, and
            ' StrDecode undoes it first.
            abyMatrix(i) = abyMatrix(i) Xor ((lSeed9 * abyMatrix(i - 1)) And 255)
        Next i

        '****************************
        'The ascii string is now scrambled, pass it to the output string
        '****************************
        lPos = 1
        ' Written last element first; StrDecode reads in the same reversed order.
        For i = lLen To 1 Step -1
            Mid(tEncoded, lPos, 1) = Chr(abyMatrix(i))
            lPos = lPos + 1
        Next i

        StrEncode = tEncoded

        bFirst = Mid$(tEncoded, Len(tEncoded) \ 2, 4)

    End Function

    ''' <summary>
    ''' Reads the LicenseNo setting and keeps the text from position 17 on. If that text holds
    ''' "-DGI-", the numeric part before the marker is reduced by 479 and by the digits found after
    ''' the marker. The result is returned only if it equals the first 1, 2 or 3 characters after
    ''' the marker read as hex; otherwise cc stays 0.
    ''' </summary>
    Public Function GetMaxUsers() As Long
        Dim dateCode As String
        Dim u As String
        Dim r As Long
        Dim re As Long
        Dim m As Long
        Dim cc As Long

        Using db As New CAREData.CAREEntities

            dateCode = Mid(Trim((From n In db.SystemSetups Where n.Field = "LicenseNo" Select n.Value).FirstOrDefault), 17)
            ' InStr returns a position, and any nonzero position counts as True here.
            If InStr(dateCode, "-DGI-") Then

                u = Mid(dateCode, InStr(dateCode, "-DGI-") + 5)
                r = StripNum(u)
                ' Left(...) is converted to a number implicitly, so non-numeric text before the
                ' marker raises a conversion error.
                re = Left(dateCode, InStr(dateCode, "-DGI-") - 1) - 479 - r

                For i As Integer = 1 To 3
                    ' "&h" plus the prefix is converted to Long as a hex literal, e.g. a prefix
                    ' "1F" gives 31.
                    m = "&h" & Left(u, i)

                    If re = m Then
                        cc = re
                    End If

                Next

                Return cc

            End If

        End Using

    End Function

    ''' <summary>
    ''' Treats the first five characters as a day count and returns that many days minus two after
    ''' the base date, as a short date string in the current culture's format.
    ''' </summary>
    Function DecryptExpirationDate(strDateCode As String)

        Dim enNum As String
        enNum = Left(strDateCode, 5)
        ' Drops the first six characters: the five-digit count and one separator.
        strDateCode = Right(strDateCode, Len(strDateCode) - 6)

        Dim mm As String = Val(Right(strDateCode, Len(strDateCode) - 2)) / 100 _
             / Val((Left(strDateCode, 2) / 100))
        Dim expDate As Date = #1/1/1900#

        ' Integer.Parse throws if the five characters are not an integer. For example, "00102"
        ' lands 100 days after the base date.
        expDate = expDate.AddDays(Integer.Parse(enNum) - 2)

        Return expDate.ToShortDateString


    End Function

    ''' <summary>
    ''' Builds "City, ST Zip" from possibly null or DBNull parts. Example: "Springfield", "il",
    ''' "627011234" with IncludeComma gives "Springfield, IL 62701-1234". With every part empty, the
    ''' result is "".
    ''' </summary>
    Public Function FixCityStateZip(City As Object, State As Object, Zip As Object, Optional IncludeComma As Boolean = False) As String

        Dim strCSZ As String

        strCSZ = Trim(Nz(City, ""))
        ' The comma and space are added only when a city is present, so a missing city leaves no
        ' leading separator.
        If strCSZ = "" Then
        Else
            If IncludeComma Then
                strCSZ = strCSZ & ","
            End If
            strCSZ = strCSZ & " "
        End If

        strCSZ = strCSZ & Trim(UCase(Nz(State, "")))
        ' After the state, trailing space is trimmed and exactly one space added before the zip,
        ' whether or not a state was given.
        If strCSZ = "" Then
        Else
            strCSZ = Trim(strCSZ) & " "
        End If

        strCSZ = strCSZ & FormatField(Nz(Zip, ""), "ZipCode")

        Return strCSZ

    End Function

    ''' <summary>
    ''' Removes every space, then formats by type name. Nothing, DBNull or blank input gives "", and
    ''' unknown type names return the space-stripped text.
    ''' </summary>
    Public Function FormatField(varField As Object, strFormatType As String) As String

        Dim strTemp As String

        If (IsNothing(varField) = False) And (IsDBNull(varField) = False) Then
            strTemp = Trim(CStr(varField)).Replace(" ", "")
            If strTemp = "" Then
                FormatField = ""
            Else
                Select Case strFormatType
                    Case "ZipCode"
                        ' Dashes are removed first, so "12345-6789" and "123456789" format the
                        ' same. Five or six characters keep the first five. Nine go through
                        ' Format, whose zeros keep leading zeros, e.g. "012345678" becomes
                        ' "01234-5678". A nine-character value with non-digits makes
                        ' Convert.ToInt32 throw.
                        strTemp = StripChar("-", strTemp)
                        If Len(strTemp) = 5 Or Len(strTemp) = 6 Then
                            FormatField = Left$(strTemp, 5)
                        ElseIf Len(strTemp) = 9 Then
                            FormatField = Format(Convert.ToInt32(strTemp), "00000-0000")
                        Else
                            FormatField = strTemp
                        End If
                    Case "SSN"
                        If Len(strTemp) = 9 Then
                            ' "123456789" becomes "123-45-6789"; other lengths are returned
                            ' unformatted.
                            FormatField = Format(Convert.ToInt32(strTemp), "000-00-0000")
                        Else
                            FormatField = strTemp
                        End If
                    Case "ChildCaseNumber"
                        FormatField = strTemp
                    Case "PhoneNumber"
                        FormatField = FixPhoneFormat(strTemp)
                    Case Else
                        FormatField = strTemp
                End Select
            End If

        Else
            FormatField = ""
        End If

    End Function

    ''' <summary>
    ''' Strips parentheses, dashes and spaces. Seven digits become "555-1234" and ten become "(555)
    ''' 123-4567"; any other length is returned stripped but unformatted. Mid lengths past the end
    ''' simply take the rest of the string.
    ''' </summary>
    Function FixPhoneFormat(varField) As String

        Dim strTemp As String

        If (IsNothing(varField) = False) AndAlso (IsDBNull(varField) = False) Then
            varField = StripChar("(", varField)
            varField = StripChar(")", varField)
            varField = StripChar("-", varField)
            varField = StripChar(" ", varField)

            Select Case Len(varField)
                Case 7
                    strTemp = Mid(CStr(varField), 1, 3) & "-" & Mid(CStr(varField), 4, 7)
                Case 10
                    strTemp = "(" & Mid(CStr(varField), 1, 3) & ") " & Mid(CStr(varField), 4, 3) & "-" & Mid(CStr(varField), 7, 10)
                Case Else
                    strTemp = CStr(varField)
            End Select

        Else
            strTemp = ""
        End If

        Return strTemp

    End Function

    ''' <summary>
    ''' Removes every occurrence of chrChar by splicing around the first match until none is left.
    ''' Nothing or empty input is returned unchanged.
    ''' </summary>
    Public Function StripChar(chrChar As String, strString As Object)

        Dim intPos As String

        If Len(strString) > 0 Then

            intPos = InStr(1, CStr(strString), chrChar)

            While intPos > 0

                strString = Left(CStr(strString), intPos - 1) & Mid(CStr(strString), intPos + 1)
                intPos = InStr(1, CStr(strString), chrChar)

            End While

        End If

        Return strString

    End Function

    ''' <summary>
    ''' Only DBNull and Nothing are replaced. An empty string passes through, unlike in
    ''' DefaultIfEmpty.
    ''' </summary>
    Public Function Nz(ByVal [field] As Object, ByVal defaultValue As Object) As Object

        If IsDBNull([field]) Or [field] Is Nothing Or IsNothing([field]) Then
            Return defaultValue
        Else
            Return [field]
        End If
    End Function
    ''' <summary>
    ''' Lowercases any character that follows a letter and uppercases every other character. For
    ''' example, "mcDONALD-smith o'neil" becomes "Mcdonald-Smith O'Neil". The previous character is
    ''' taken from the original text, and Nothing returns "".
    ''' </summary>
    Public Function Proper(ByVal varAny As Object) As Object

        Dim intK As Integer
        Dim strTemp As String = ""
        Dim strChar As String
        Dim strLastChar As String = ""


        If IsNothing(varAny) = False And varAny IsNot Nothing Then

            strTemp = CStr(varAny)

            For intK = 1 To Len(strTemp)
                strChar = Mid(strTemp, intK, 1)

                Select Case strLastChar

                    Case "A" To "Z", "a" To "z"

                        Mid(strTemp, intK, 1) = LCase(strChar)

                    Case Else

                        Mid(strTemp, intK, 1) = UCase(strChar)

                End Select

                strLastChar = strChar

            Next

        End If

        Return strTemp

    End Function

    ''' <summary>
    ''' Joins every character that IsNumeric accepts on its own, e.g. "A12-3B" gives 123. Input with
    ''' no digits leaves an empty string, and CLng then throws.
    ''' </summary>
    Public Function StripNum(ByVal X As Object) As Long

        Dim intIndex As Integer
        Dim strTemp As String = ""


        For intIndex = 1 To Len(X)

            If IsNumeric(Mid(X, intIndex, 1)) Then

                strTemp = strTemp + Mid(X, intIndex, 1)

            End If

        Next

        Return CLng(strTemp)

    End Function

    Public Function FixDataType(ByVal varValue As Object, intDataType As Integer) As Object
        ' With Resume Next, a failed conversion skips its assignment, so tempValue keeps its
        ' previous value. A blank posted into code 8 stays Nothing, which later lets
        ' DefaultIfEmpty supply 0. An unparsable date stays as the trimmed text.
        On Error Resume Next
        Dim tempValue As Object = Nothing

        If IsNothing(varValue) = False Then
            Select Case intDataType
                Case 11, 18
                    tempValue = varValue
                Case 3, 10, 12, 22 ' ODBC Varchar, LongVarchar, VarWChar, WLongVarChar
                    tempValue = CStr(varValue)
                Case 4, 31 'Date
                    tempValue = Trim(CStr(varValue))

                    ' One trailing colon is removed before parsing.
                    If Right(CStr(tempValue), 1) = ":" Then
                        tempValue = Left(CStr(tempValue), Len(tempValue) - 1)
                    End If

                    tempValue = Trim(CStr(tempValue))

                    tempValue = Date.Parse(tempValue.ToString)

                Case 2 ' Boolean
                    ' Only "true" and "1", in any case, give True; all other text gives False.
                    Select Case varValue.ToString.ToLower
                        Case "false"
                            tempValue = False
                        Case "true"
                            tempValue = True
                        Case "0"
                            tempValue = False
                        Case "1"
                            tempValue = True
                        Case Else
                            tempValue = False
                    End Select
                Case 9, 17
                    Dim intPos As Integer

                    ' Only the first comma is removed before CDec, e.g. "1,234.50" gives 1234.50.
                    intPos = InStr(1, CStr(varValue), ",")
                    If intPos = 0 Then
                        tempValue = varValue
                    Else
                        tempValue = Left(CStr(varValue), intPos - 1) & Mid(CStr(varValue), intPos + 1)
                    End If

                    tempValue = CDec(tempValue)

                Case 5
                    tempValue = CDec(varValue)

                Case 6, 0
                    tempValue = CDbl(varValue)
                Case 8
                    tempValue = Convert.ToInt32(varValue)
                Case 16
                    tempValue = CInt(varValue)
                Case 20
                    tempValue = CByte(varValue)
                Case 19
                    tempValue = varValue
                Case Else
                    tempValue = varValue
            End Select
        End If

        Return tempValue

    End Function

    ''' <summary>
    ''' Formats 0 and omitted mean 1. Format 1 gives "Jane Doe" and format 2 gives "Doe, Jane"; if
    ''' only one name is present, it alone is returned trimmed. Any other format number returns "".
    ''' </summary>
    Public Function FixName(ByVal FName, ByVal LName, Optional ByVal intFormat = 0) As String

        Dim strTemp As String = ""
        Dim myFormat As Integer

        If intFormat = 0 Then
            myFormat = 1
        Else
            myFormat = CInt(intFormat)
        End If

        Select Case myFormat

            Case 1        'First Last
                If ((DefaultIfEmpty(FName, "") = "") And (DefaultIfEmpty(LName, "") = "")) Then
                    strTemp = ""
                Else
                    If ((DefaultIfEmpty(FName, "") <> "") And (DefaultIfEmpty(LName, "") = "")) Then
                        strTemp = Trim(FName)
                    ElseIf ((DefaultIfEmpty(FName, "") = "") And (DefaultIfEmpty(LName, "") <> "")) Then
                        strTemp = Trim(LName)
                    Else
                        strTemp = Trim(FName) & " " & Trim(LName)
                    End If
                End If

            Case 2        'Last, First
                If ((DefaultIfEmpty(FName, "") = "") And (DefaultIfEmpty(LName, "") = "")) Then
                    strTemp = ""
                Else
                    If ((DefaultIfEmpty(FName, "") <> "") And (DefaultIfEmpty(LName, "") = "")) Then
                        strTemp = Trim(FName)
                    ElseIf ((DefaultIfEmpty(FName, "") = "") And (DefaultIfEmpty(LName, "") <> "")) Then
                        strTemp = Trim(LName)
                    Else
                        strTemp = Trim(LName) & ", " & Trim(FName)
                    End If
                End If

        End Select

        Return strTemp

    End Function

    ''' <summary>
    ''' Returns defaultValue for Nothing, DBNull, or a non-numeric, non-array value equal to "".
    ''' Dates and numbers, including 0 and numeric strings, come back unchanged, and whitespace-only
    ''' text counts as non-empty.
    ''' </summary>
    Public Function DefaultIfEmpty(ByVal field, ByVal defaultValue) As Object

        If IsNothing(field) = True Then
            Return defaultValue
        ElseIf IsDBNull(field) = True Then
            Return defaultValue
        ElseIf IsDate(field) = True Then
            Return field
        ElseIf IsNumeric(field) = False And IsArray(field) = False Then
            If field = "" Then
                Return defaultValue
            Else
                Return field
            End If
        Else
            Return field
        End If

    End Function

    ''' <summary>
    ''' Compares string forms after mapping Nothing, DBNull and "" to "". With origValue "", a blank
    ''' or null field and an empty string are both swapped for subValue. The form builder relies on
    ''' this to send DBNull for blank text criteria.
    ''' </summary>
    Public Function ReplaceValue(ByVal field, ByVal origValue, ByVal subValue) As Object

        If DefaultIfEmpty(field, "").ToString = DefaultIfEmpty(origValue, "").ToString Then
            Return subValue
        Else
            Return field
        End If

    End Function

    ''' <summary>
    ''' A Nothing origValue compares as "", so this replaces any null or blank field with subValue.
    ''' </summary>
    Public Function ReplaceValue(ByVal field, ByVal subValue) As Object
        Return ReplaceValue(field, Nothing, subValue)
    End Function

    Public Function FirstDayOfMonth() As Date

        Return FirstDayOfMonth(Date.Today)

    End Function

    Public Function FirstDayOfMonth(dteDate As Date) As Date

        Return DateSerial(DatePart(DateInterval.Year, dteDate), DatePart(DateInterval.Month, dteDate), 1)

    End Function

    Public Function LastDayOfMonth() As Date

        Return LastDayOfMonth(Date.Today)

    End Function

    Public Function LastDayOfMonth(dteDate As Date) As Date

        ' Month + 1 on December rolls DateSerial into January of the next year. Stepping back one
        ' day gives the last day, e.g. 29 for February of a leap year.
        Return DateAdd(DateInterval.Day, -1, DateSerial(DatePart(DateInterval.Year, dteDate), DatePart(DateInterval.Month, dteDate) + 1, 1))

    End Function

    ''' <summary>
    ''' Turns posted search criteria into parameters. Numeric fields go through code 8 or 20 and
    ''' default to 0 when blank. Text fields become DBNull when blank, and dates become DBNull when
    ''' absent.
    ''' </summary>
    Public Function GenerateProviderPaymentHistorySQLParameters(form As FormCollection) As List(Of SqlClient.SqlParameter)

        Dim result As New List(Of SqlClient.SqlParameter)

        result.Add(New SqlClient.SqlParameter("@criDivisionID", DefaultIfEmpty(FixDataType(form("DivisionID"), 8), 0)))

        result.Add(New SqlClient.SqlParameter("@criBatchIDFrom", DefaultIfEmpty(FixDataType(form("BatchIDFrom"), 8), 0)))
        result.Add(New SqlClient.SqlParameter("@criBatchIDTo", DefaultIfEmpty(FixDataType(form("BatchIDTo"), 8), 0)))

        result.Add(New SqlClient.SqlParameter("@criControlNumberFrom", ReplaceValue(FixDataType(form("ControlNumberFrom"), 22), "", DBNull.Value)))
        result.Add(New SqlClient.SqlParameter("@criControlNumberTo", ReplaceValue(FixDataType(form("ControlNumberTo"), 22), "", DBNull.Value)))

        result.Add(New SqlClient.SqlParameter("@criVoucherIDFrom", DefaultIfEmpty(FixDataType(form("VoucherIDFrom"), 8), 0)))
        result.Add(New SqlClient.SqlParameter("@criVoucherIDTo", DefaultIfEmpty(FixDataType(form("VoucherIDTo"), 8), 0)))

        result.Add(New SqlClient.SqlParameter("@criFamilyID", DefaultIfEmpty(FixDataType(form("FamilyID"), 8), 0)))
        result.Add(New SqlClient.SqlParameter("@criChildID", DefaultIfEmpty(FixDataType(form("ChildID"), 8), 0)))

        result.Add(New SqlClient.SqlParameter("@criProgramID", DefaultIfEmpty(FixDataType(form("ProgramID"), 8), 0)))
        result.Add(New SqlClient.SqlParameter("@criScheduleID", DefaultIfEmpty(FixDataType(form("ScheduleID"), 8), 0)))
        result.Add(New SqlClient.SqlParameter("@criProviderID", DefaultIfEmpty(FixDataType(form("ProviderID"), 8), 0)))

        result.Add(New SqlClient.SqlParameter("@criProviderAPID", ReplaceValue(FixDataType(form("ProviderAPID"), 22), "", DBNull.Value)))
        result.Add(New SqlClient.SqlParameter("@criProviderCategory", DefaultIfEmpty(FixDataType(form("ProviderCategory"), 8), 0)))
        result.Add(New SqlClient.SqlParameter("@criMethodOfPayment", DefaultIfEmpty(FixDataType(form("MethodOfPayment"), 20), 0)))

        result.Add(New SqlClient.SqlParameter("@criSpecialistID", DefaultIfEmpty(FixDataType(form("SpecialistID"), 8), 0)))

        ' CStr(Nothing) = Nothing is also True for "", so an empty format counts as absent, and
        ' the four export parameters are then left out of the list entirely.
        If Not (CStr(form("VoucherExportFormat")) = Nothing) Then


            result.Add(New SqlClient.SqlParameter("@criInvoiceDate", DefaultIfEmpty(FixDataType(If(CStr(form("InvoiceDate")) <> Nothing, form("InvoiceDate"), Nothing), 4), DBNull.Value)))
            ' ExportBankAccountID is passed as posted, with no type conversion, or as 0.
            result.Add(New SqlClient.SqlParameter("@criExportBankAccountID", DefaultIfEmpty(If(CStr(form("ExportBankAccountID")) <> Nothing, form("ExportBankAccountID"), Nothing), 0)))
            result.Add(New SqlClient.SqlParameter("@criDueDate", DefaultIfEmpty(FixDataType(If(CStr(form("DueDate")) <> Nothing, form("DueDate"), Nothing), 4), DBNull.Value)))

            result.Add(New SqlClient.SqlParameter("@criGLObjectCode", ReplaceValue(FixDataType(form("GLObjectCode"), 22), "", DBNull.Value)))

        End If

        Dim criServiceDateFrom As Date?
        Dim criServiceDateTo As Date?

        ' Explicit service dates win. Only when both are blank do Month and Year define the range,
        ' from the 1st to the last day of that month. If either of those is missing too, no
        ' service range is sent.
        If (form("ServiceDateFrom") Is Nothing Or CStr(form("ServiceDateFrom")) = "") And (form("ServiceDateTo") Is Nothing Or CStr(form("ServiceDateTo")) = "") Then

            If (form("Month") Is Nothing Or CStr(form("Month")) = "") Or (form("Year") Is Nothing Or CStr(form("Year")) = "") Then

                criServiceDateFrom = Nothing
                criServiceDateTo = Nothing

            Else

                criServiceDateFrom = DateSerial(CInt(form("Year")), CInt(form("Month")), 1)
                criServiceDateTo = DateAdd(DateInterval.Day, -1, DateAdd(DateInterval.Month, 1, DateSerial(CInt(form("Year")), CInt(form("Month")), 1)))

            End If

        Else

            criServiceDateFrom = If(DefaultIfEmpty(form("ServiceDateFrom"), Nothing) Is Nothing, CType(Nothing, Date?), CDate(form("ServiceDateFrom")))
            criServiceDateTo = If(DefaultIfEmpty(form("ServiceDateTo"), Nothing) Is Nothing, CType(Nothing, Date?), CDate(form("ServiceDateTo")))

        End If

        ' An unset date reaches FixDataType as Nothing and is returned as Nothing, so
        ' DefaultIfEmpty turns it into DBNull.Value.
        result.Add(New SqlClient.SqlParameter("@criServiceDateFrom", DefaultIfEmpty(FixDataType(If(criServiceDateFrom = Nothing, Nothing, criServiceDateFrom), 31), DBNull.Value)))
        result.Add(New SqlClient.SqlParameter("@criServiceDateTo", DefaultIfEmpty(FixDataType(If(criServiceDateTo = Nothing, Nothing, criServiceDateTo), 31), DBNull.Value)))

        ' CDate of Nothing yields Date.MinValue, not Nothing. That is why the MinValue check below
        ' maps an absent voucher date back to Nothing and then to DBNull.
        Dim criDateFrom As Date? = CDate(DefaultIfEmpty(form("VoucherDateFrom"), Nothing))
        Dim criDAteTo As Date? = CDate(DefaultIfEmpty(form("VoucherDateTo"), Nothing))

        result.Add(New SqlClient.SqlParameter("@crivoucherDateFrom", DefaultIfEmpty(FixDataType(If(criDateFrom = Date.MinValue, Nothing, criDateFrom), 31), DBNull.Value)))
        result.Add(New SqlClient.SqlParameter("@crivoucherDateTo", DefaultIfEmpty(FixDataType(If(criDAteTo = Date.MinValue, Nothing, criDAteTo), 31), DBNull.Value)))


        result.Add(New SqlClient.SqlParameter("@criVoid", DefaultIfEmpty(FixDataType(form("Void"), 20), 0)))
        result.Add(New SqlClient.SqlParameter("@criExport", DefaultIfEmpty(FixDataType(form("Exported"), 20), 0)))
        result.Add(New SqlClient.SqlParameter("@criDirectDepositExport", DefaultIfEmpty(FixDataType(form("ExportedForDirectDeposit"), 20), 0)))
        result.Add(New SqlClient.SqlParameter("@criUserID", DefaultIfEmpty(FixDataType(form("UserID"), 8), 0)))

        ' Payee and FixedPayments default to 2 and DataSource to 1, unlike the other flags, which
        ' default to 0.
        result.Add(New SqlClient.SqlParameter("@criPayFamily", DefaultIfEmpty(FixDataType(form("Payee"), 20), 2)))
        result.Add(New SqlClient.SqlParameter("@criFixedPayments", DefaultIfEmpty(FixDataType(form("FixedPayments"), 20), 2)))

        result.Add(New SqlClient.SqlParameter("@criBankAccountID", DefaultIfEmpty(FixDataType(form("BankAccountID"), 8), 0)))

        result.Add(New SqlClient.SqlParameter("@criCheckNumberFrom", DefaultIfEmpty(FixDataType(form("CheckNumberFrom"), 8), 0)))
        result.Add(New SqlClient.SqlParameter("@criCheckNumberTo", DefaultIfEmpty(FixDataType(form("CheckNumberTo"), 8), 0)))

        result.Add(New SqlClient.SqlParameter("@criPrintedCheck", DefaultIfEmpty(FixDataType(form("DisplayPreviouslyPrintedChecks"), 20), 0)))
        result.Add(New SqlClient.SqlParameter("@criWarrantNumber", ReplaceValue(FixDataType(form("WarrantNumber"), 22), "", DBNull.Value)))

        result.Add(New SqlClient.SqlParameter("@criDataSource", DefaultIfEmpty(FixDataType(form("DataSource"), 20), 1)))

        Return result
    End Function

    Public Function FindParameterValue(ByVal params As List(Of SqlClient.SqlParameter), ByVal paramName As String) As Object

        Return FindParameterValue(params, paramName, "")
    End Function

    ''' <summary>
    ''' Takes the first parameter whose name matches exactly. When none matches, a placeholder
    ''' parameter with value "" is used instead, so a missing name, an empty value and a DBNull
    ''' value all yield defaultValue.
    ''' </summary>
    Public Function FindParameterValue(ByVal params As List(Of SqlClient.SqlParameter), ByVal paramName As String, ByVal defaultValue As Object) As Object

        Return DefaultIfEmpty(
            params.AsQueryable.Where(Function(p) p.ParameterName = paramName).DefaultIfEmpty(New SqlClient.SqlParameter("", "")).FirstOrDefault.Value, defaultValue)

    End Function
    ''' <summary>
    ''' Reads the value for strField from text shaped like "key=value;key2=value2". A match at
    ''' position 1 is taken as is, while later matches must follow a ";". So with "UserID=5;ID=7",
    ''' searching for "ID" gives "7", not the tail of UserID. Absent keys give "".
    ''' </summary>
    Public Function GetTag(strValue As Object, strField As String)

        Dim intPos1 As Integer
        Dim intPos2 As Integer
        Dim strSearch As String
        Dim strTemp As String

        GetTag = ""
        strSearch = CStr(strValue)
        intPos1 = InStr(strSearch, strField & "=")

        If intPos1 > 1 Then
            intPos1 = InStr(strSearch, ";" & strField & "=") + 1
            ' No ";key=" match makes InStr return 0, so the +1 gives 1, which is reset here to
            ' mean not found.
            If intPos1 = 1 Then intPos1 = 0
        End If

        If intPos1 > 0 Then
            ' strTemp runs through the "=", so the value starts right after it and ends before the
            ' next ";" or at the end of the text.
            strTemp = Left(strSearch, intPos1 + Len(strField))
            strSearch = Mid(strSearch, Len(strTemp) + 1)
            intPos2 = InStr(strSearch, ";")
            If intPos2 <> 0 Then
                GetTag = Left(strSearch, intPos2 - 1)
            Else
                GetTag = strSearch
            End If
        End If

    End Function




End Module
