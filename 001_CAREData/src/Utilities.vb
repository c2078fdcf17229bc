' Gathers helpers for the data layer: a typed Include, a next-ID lookup, age and fiscal-year
' arithmetic, license details, and value conversion. GetLicenseInfo and LicenseExpirationDate both
' read the LicenseNo row from SystemSetups and pass it through DecryptExpirationDate.
' GetLicenseInfo also parses the rest of that value with StripNum and reads the CurrentActiveUsers
' counter. CalculateFiscalYear reads the ProjectionStart option through DefaultIfEmpty. Methods
' that need data open and dispose their own CAREEntities context, so they don't see changes a
' caller's context has not yet saved.
Imports System.Runtime.CompilerServices
Imports System.Data.Entity
Imports System.Reflection
Imports System.Data.Entity.Core.EntityClient
Imports System.Linq.Expressions
Imports System.Data.Entity.Core.Objects
Public Module Utilities
    ''' <summary>
    ''' The lambda body must be a conversion wrapping a property access, such as Function(f)
    ''' f.Children; any other shape fails the casts with an InvalidCastException.
    ''' </summary>
    <Extension()>
    Public Function Include(Of entityType)(ByVal edmx As ObjectQuery(Of entityType), ByVal expInclude As Expression(Of Func(Of entityType, Object))) As ObjectQuery(Of entityType)
        ' return a new include with correct syntax
        Dim _PI As PropertyInfo = CType(CType(CType(expInclude.Body, UnaryExpression).Operand, MemberExpression).Member, PropertyInfo)
        Dim piName As String = _PI.Name
        ' Passes the property name to the string-path Include, so it covers only one level of
        ' navigation.
        Return edmx.Include(piName)
    End Function

    ''' <summary>
    ''' Returns 1 for any other field name. For SourceScheduleDetailDayID it returns the largest
    ''' stored value plus 1: a max of 41 gives 42. The cast to Long? lets Max return Nothing on an
    ''' empty table, which counts as 0 and so gives 1.
    ''' </summary>
    Public Function GetNextID(ByVal fieldName As String) As Long

        GetNextID = 1
        Using maxContext As New CAREEntities
            Dim ds As New CAREDataRepository(maxContext, "noho")
            If fieldName = "SourceScheduleDetailDayID" Then
                GetNextID = If(ds.Entities.ScheduleDetailDaysTemp.Select(Function(day) CType(day.SourceScheduleDetailDayID, Long?)).Max(), 0) + 1
            End If
        End Using
    End Function
    ''' <summary>
    ''' Age as of today, as whole years plus a fraction of a year.
    ''' </summary>
    Public Function CalculateAge(ByVal birthDate As Date) As Single
        Return CalculateAge(birthDate, DateTime.Today)

    End Function

    Public Function CalculateAge(ByVal birthDate As Date, ByVal asOfDate As Date) As Single
        Dim thedate As Date
        Dim intYears As Integer
        Dim sngFraction As Single
        ' Same-day or earlier dates give 0 rather than a negative age.
        If asOfDate <= birthDate Then ' Not born yet (or born today, in which case, you're zero years old)
            Return 0.0
        End If
        thedate = DateSerial(DatePart("yyyy", asOfDate), DatePart("m", birthDate), DatePart("d", birthDate))
        ' OK, the birthday for the target year has been found. But it may be a day later if the target year does not
        ' have a Leap Day, and the birthday occurs after that imaginary Leap Day, and the asOfDate occurs after
        ' the real birthday this year.
        Dim AnnualDays As Integer
        ' Length of the year that ends on asOfDate, 365 or 366 days, used as the fraction's
        ' divisor.
        AnnualDays = DateDiff("d", DateAdd("yyyy", -1, asOfDate), asOfDate)
        ' DateDiff "yyyy" counts calendar-year boundaries, so before this year's birthday it
        ' counts one too many, and 1 is taken off. The fraction is then measured from last year's
        ' birthday: a count of 10, with 292 of 365 days since that birthday, gives 9 + 0.8 = 9.8.
        If thedate > asOfDate Then
            intYears = DateDiff("yyyy", birthDate, asOfDate) - 1
            sngFraction = DateDiff("d", DateAdd("yyyy", -1, thedate), asOfDate) / AnnualDays
        Else
            ' The birthday has passed, so the boundary count is the year count: 10 years, with 73
            ' of 365 days since the birthday, gives 10.2.
            intYears = DateDiff("yyyy", birthDate, asOfDate)
            sngFraction = DateDiff("d", thedate, asOfDate) / AnnualDays
        End If
        Return intYears + sngFraction

    End Function

    ''' <summary>
    ''' Returns the fiscal year start for StartDate, using the month and day of the ProjectionStart
    ''' option. With 7/1: 3/15/2021 gives 7/1/2020, and 8/10/2021 gives 7/1/2021. The month and day
    ''' are compared.
    ''' </summary>
    Public Function CalculateFiscalYear(ByVal StartDate As DateTime, ByVal StopDate As DateTime) As DateTime
        Dim ProjectionStart As DateTime
        Dim RetDate
        Using context As New CAREEntities
            Dim ds = New CAREDataRepository(context, "noho")
            Dim dbUtilities As New DatabaseUtilities(CType(ds.Entities.Connection, EntityConnection))
            ' When the option is missing or empty, Date.MinValue is used, whose month and day are
            ' 1 and 1, so the fiscal year becomes the calendar year.
            ProjectionStart = CDate(DefaultIfEmpty(dbUtilities.GetSystemOption("ProjectionStart"), Date.MinValue))
        End Using
        ' Only month and day are compared; the year part of ProjectionStart is ignored.
        If StartDate.Month < ProjectionStart.Month OrElse (StartDate.Month = ProjectionStart.Month AndAlso StartDate.Day < ProjectionStart.Day) Then
            RetDate = DateAdd(DateInterval.Year, -1, New Date(StartDate.Year.ToString(), ProjectionStart.Month.ToString(), ProjectionStart.Day.ToString()))
        Else
            ' Builds a month/day/year string, which becomes a DateTime when it is returned.
            RetDate = ProjectionStart.Month.ToString() & "/" & ProjectionStart.Day.ToString() & "/" & StartDate.Year.ToString()
        End If
        Return RetDate
    End Function

    ''' <summary>
    ''' The first five characters are read as a day count n, and the result is the base date set
    ''' below plus n - 2 days, returned as a short date string.
    ''' </summary>
    Public Function DecryptExpirationDate(ByVal strDateCode As String)
        Dim dteExpDate As DateTime
        Dim strMonth As String
        Dim strDatePart As String
        strDatePart = Left(strDateCode, 5)
        ' Keeps the text after the sixth character; input shorter than six characters gives Right
        ' a negative length, and it throws.
        strDateCode = Right(strDateCode, Len(strDateCode) - 6)
        strMonth = CStr(Val(Right(strDateCode, Len(strDateCode) - 2)) / 100 / Val(CDbl(Left(strDateCode, 2)) / 100))
        dteExpDate = #1/1/1900#
        ' The five leading characters must parse as an integer; otherwise this throws a
        ' FormatException.
        dteExpDate = dteExpDate.AddDays(Integer.Parse(strDatePart) - 2)
        DecryptExpirationDate = dteExpDate.ToShortDateString
    End Function
    ''' <summary>
    ''' With no LicenseNo row, Trim turns Nothing into an empty string, which DecryptExpirationDate
    ''' rejects with an exception.
    ''' </summary>
    Public Function LicenseExpirationDate() As Date
        Dim varExpDate As String

        Using UtilityContext As New CAREEntities

            varExpDate = (From n In UtilityContext.SystemSetups
                          Where n.Field = "LicenseNo"
                          Select n.Value).FirstOrDefault
        End Using
        LicenseExpirationDate = CDate(DecryptExpirationDate(Trim(varExpDate).ToString))
    End Function

    ''' <summary>
    ''' Returns five string entries: ExpDate, MaxUser, CurrUser, IsLicExpired and MaxUserReached.
    ''' </summary>
    Public Function GetLicenseInfo() As Dictionary(Of String, String)
        Dim varExpDate As String
        Dim varNumSeatsActive As Long
        Dim varLicExpDate As Date
        Dim varPrefix As String
        Dim varSuffix As String
        Dim varLicNo As String
        Dim varSeatsLicCode As String = Nothing
        Dim varTestLicCode As Long
        Dim varSeatsEnt As Long
        Dim intSeats As Integer

        Dim keyList As New Dictionary(Of String, String)

        Using UtilityContext As New CAREEntities

            varExpDate = (From n In UtilityContext.SystemSetups
                          Where n.Field = "LicenseNo"
                          Select n.Value).FirstOrDefault

            varLicExpDate = CDate(DecryptExpirationDate(Trim(varExpDate).ToString))

            ' The active-user count comes from the module counter, not from the database.
            varNumSeatsActive = CurrentActiveUsers

        End Using


        varPrefix = Mid(varExpDate, 17)


        If InStr(varPrefix, "-DGI-", 0) = 0 Then varSeatsEnt = 0
        ' Everything after the "-DGI-" marker; when the marker is missing, the Left call two lines
        ' below gets length -1 and throws.
        varSuffix = Mid(varPrefix, InStr(varPrefix, "-DGI-", 0) + 5)
        varLicNo = StripNum(varSuffix)
        ' The number before the marker, minus 479, minus the digits of the suffix.
        varTestLicCode = CLng(Left(varPrefix, InStr(varPrefix, "-DGI-", 0) - 1)) - 479 - varLicNo


        ' Reads the first one, two and three characters of the suffix as hex numbers. Any that
        ' equals the test code becomes the seat count: with a test code of 26 and a suffix
        ' starting "1A", "1" gives 1 and "1A" gives 26, which matches.
        For intSeats = 1 To 3
            varSeatsEnt = CStr("&h" & Left(varSuffix, intSeats))
            If varTestLicCode = varSeatsEnt Then varSeatsLicCode = varTestLicCode
        Next


        keyList.Add("ExpDate", CStr(varLicExpDate))
        keyList.Add("MaxUser", CStr(varSeatsLicCode))
        keyList.Add("CurrUser", CStr(varNumSeatsActive))
        ' Only a date before today counts as expired, so the license is still valid on its expiry
        ' day.
        keyList.Add("IsLicExpired", CStr(varLicExpDate < DateTime.Today))
        keyList.Add("MaxUserReached", CStr(varNumSeatsActive > varSeatsLicCode))

        Return keyList


    End Function

    Public Function UnformatSSN(ByVal SSN As String) As String
        ' Removes every hyphen and leaves all other characters as they are.
        UnformatSSN = SSN.Replace("-", "")
    End Function

    ''' <summary>
    ''' Data types FixDataType takes, numbered as SqlDbType.
    ''' </summary>
    Public Enum DataType
        eDate = SqlDbType.Date
    End Enum

    ''' <summary>
    ''' Converts a value by a numeric type code. Nothing stays Nothing, and unknown codes pass the
    ''' value through unchanged. Because of On Error Resume Next, a failed conversion returns
    ''' whatever was last assigned instead of throwing.
    ''' </summary>
    Public Function FixDataType(ByVal varValue As Object, ByVal intDataType As Integer)
        On Error Resume Next

        FixDataType = Nothing
        If Not IsNothing(varValue) Then
            Select Case intDataType
                Case 11, 18                                                 'Decimal
                    FixDataType = varValue
                Case 3, 10, 12, 22                                                     'Numerics
                    FixDataType = varValue
                Case 4, 31                                                       'Date / Time
                    FixDataType = Trim(varValue)
                    ' Removes one trailing colon before parsing, so "10:30:" is read as "10:30".
                    If Right(FixDataType, 1) = ":" Then FixDataType = Left(FixDataType, Len(FixDataType) - 1)
                    FixDataType = Trim(FixDataType)
                    FixDataType = DateTime.Parse(FixDataType.ToString)
                Case 2                                                          'Boolean
                    ' Only "true", in any letter case, maps to True. Every other value, including "1", becomes False.
                    Select Case LCase(varValue.ToString)
                        Case "false"
                            FixDataType = False
                        Case "true"
                            FixDataType = True
                        Case Else
                            FixDataType = False
                    End Select
                Case 9, 17                                                                            'Numeric or currency
                    Dim intLocateComma As Integer
                    ' Only the first comma is removed: "1,234" becomes "1234" before CDec.
                    intLocateComma = InStr(1, varValue, ",")
                    If intLocateComma = 0 Then
                        FixDataType = varValue
                    Else
                        FixDataType = Left(varValue, intLocateComma - 1) & Mid(varValue, intLocateComma + 1)
                    End If
                    FixDataType = CDec(FixDataType)
                Case 5                                                                                    'Money
                    FixDataType = CDec(varValue)
                Case 0, 6                                                                                  'Float
                    FixDataType = CDbl(varValue)
                Case 8                                                                                    'Integer
                    FixDataType = Convert.ToInt32(varValue)
                Case 16                                                                                   'Signed Integer
                    FixDataType = CInt(varValue)
                Case 20                                                                                   'Tinyint
                    FixDataType = CByte(varValue)
                Case 19
                    FixDataType = varValue
                Case Else
                    FixDataType = varValue
            End Select
        End If
    End Function

    ''' <summary>
    ''' Returns defaultValue for Nothing, DBNull or an empty string. Dates and numbers, including 0,
    ''' are returned as they are.
    ''' </summary>
    Public Function DefaultIfEmpty(ByVal [field] As Object, ByVal defaultValue As Object) As Object
        If IsNothing([field]) Then
            Return defaultValue
        ElseIf IsDBNull([field]) Then
            Return defaultValue
        ElseIf IsDate([field]) Then
            Return [field]
        ElseIf Not (IsNumeric([field])) Then
            If [field] = "" Then
                Return defaultValue
            Else
                Return [field]
            End If
        Else
            Return [field]
        End If

    End Function

    Public Function ReplaceValue(ByVal [field] As Object, ByVal origValue As Object, ByVal subValue As Object) As Object
        ' Compares with late-bound equality, so a string "5" and a number 5 can count as equal.
        If [field] = origValue Then
            Return subValue
        Else
            Return [field]
        End If

    End Function


    ''' <summary>
    ''' Keeps the digit characters in order, so "A1B2" gives 12; input with no digits leaves an
    ''' empty string, which CLng rejects with an exception.
    ''' </summary>
    Public Function StripNum(ByVal X) As Long

        Dim NUM As String
        Dim Y As Integer

        NUM = ""                                        'init

        For Y = 1 To Len(X)                             'Examine each char in string

            If IsNumeric(Mid$(X, Y, 1)) Then NUM = NUM & Mid$(X, Y, 1)
        Next Y

        StripNum = CLng(NUM)
    End Function

End Module
