' Checks child care schedule rates against regional market rates (RMR) and works out the market
' rate that applies. The schedule-based ValidateRMR overloads hand the schedule's figures to the
' stored procedure sfrmSchedule_ValidateRMR and turn its first result row into an RMRException
' list. The two ReturnRMR overloads first turn their flags into a list of multiplier codes and set
' the shared booUseEWMultiplier field. They then call ReturnMultiplier, which reads that field, so
' the field must be set before the call. Finally they multiply the latest regional market rate for
' the provider type, care time, rate type and age bracket by that multiplier.
Imports System.Data.SqlClient
Imports System.Text
Imports CAREData.DatabaseUtilities
Public Class ValidateRMR
    ''' <summary>
    ''' Set by each ReturnRMR overload and read by ReturnMultiplier to decide whether the
    ''' level-of-care codes 06 and 07 join the code list; calling ReturnMultiplier directly uses
    ''' whatever value the last ReturnRMR left, False on a fresh instance.
    ''' </summary>
    Dim booUseEWMultiplier As Boolean
    ''' <summary>
    ''' Multiplier codes matched against RMRMultiplier.Code; the special need code is also compared
    ''' with the rate type code when deciding booUseEWMultiplier.
    ''' </summary>
    Const conSpecialNeedCode As String = "01"
    Const conWeekendCode As String = "02"
    Const conEveningCode As String = "03"
    Private _CAREDataRepository As CAREDataRepository
    Private _ScheduleRepository As ScheduleRepository
    'Evening/Weekend modifiers were removed from the CalculateTotalWeeklyHours Function.
    'This will allow the ValidateRMR function to use the RMRMultiplier table to determine
    'if a multiplier is applicable to the current special need weekly hours because it takes
    'the dates into account.
    Sub New(ByRef EntityData As CAREEntities, ByVal Username As String)
        ' The schedule repository is taken from the data repository once here and reused by every
        ' schedule-based ValidateRMR call.
        _CAREDataRepository = New CAREDataRepository(EntityData, Username)
        _ScheduleRepository = _CAREDataRepository.ScheduleRepository(0)
    End Sub

    ''' <summary>
    ''' Loads the schedule and totals its weekly hours for codes 01 and 02, then delegates to the
    ''' parameter overload. The schedule must exist and its provider must have a provider type,
    ''' because schedule.ChildID and ProviderTypeID.Value are read without checks.
    ''' </summary>
    Public Function ValidateRMR(scheduleID As Integer, temp As Boolean)
        Dim schedule As Schedule
        schedule = _ScheduleRepository.Find(scheduleID)
        Dim weeklyHoursRegular As Decimal
        weeklyHoursRegular = _ScheduleRepository.CalculateTotalWeeklyHours(scheduleID, conSpecialNeedCode, True)
        Dim weeklyHoursVacation As Decimal = _ScheduleRepository.CalculateTotalWeeklyHours(scheduleID, conWeekendCode, True)
        Return ValidateRMR(scheduleID, schedule.ChildID, schedule.ProviderID, schedule.Provider.ProviderTypeID.Value, schedule.StartDate, schedule.StopDate, weeklyHoursRegular, weeklyHoursVacation, schedule.UseCurrentDate, temp)
    End Function
    ''' <summary>
    ''' Passes the ten values to the stored procedure and returns at most one RMRException: an empty
    ''' first table gives an empty list, and only the first row is read when there are more.
    ''' </summary>
    Public Function ValidateRMR(scheduleID As Integer, childID As Integer, providerID As Integer, providerTypeID As Integer, startDate As Date?, stopDate As Date?, weeklyHoursRegular As Decimal, weeklyHoursVacation As Decimal, useCurrentDate As Boolean, temp As Boolean) As List(Of RMRException)
        Dim sqlParameters(9) As SqlParameter
        sqlParameters(0) = New SqlParameter("@criScheduleID", scheduleID)
        sqlParameters(1) = New SqlParameter("@criChildID", childID)
        sqlParameters(2) = New SqlParameter("@criProviderID", providerID)
        sqlParameters(3) = New SqlParameter("@criProviderTypeID", providerTypeID)
        ' DBNull.Value is given as the fallback so a date without a value can reach the procedure
        ' as SQL NULL.
        sqlParameters(4) = New SqlParameter("@criStartDate", Utilities.DefaultIfEmpty(startDate, DBNull.Value))
        sqlParameters(5) = New SqlParameter("@criStopDate", Utilities.DefaultIfEmpty(stopDate, DBNull.Value))
        sqlParameters(6) = New SqlParameter("@criWeeklyHoursRegular", weeklyHoursRegular)
        sqlParameters(7) = New SqlParameter("@criWeeklyHoursVacation", weeklyHoursVacation)
        sqlParameters(8) = New SqlParameter("@criUseCurrentDate", useCurrentDate)
        sqlParameters(9) = New SqlParameter("@criTemp", temp)

        Dim exceptions As DataSet

        Dim dbUtlities As DatabaseUtilities = New DatabaseUtilities(_CAREDataRepository.Entities.Connection)
        exceptions = dbUtlities.ExecuteProcedureReturnDataSet("sfrmSchedule_ValidateRMR", sqlParameters)

        Dim RMRexceptions As New List(Of RMRException)
        ' Every field below comes from the first row of the first table; further rows are ignored.
        If exceptions.Tables(0).Rows.Count > 0 Then
            Dim baseRMR As Nullable(Of Decimal)
            ' BaseRMR and MarketRate may come back NULL, so they are moved into nullable decimals
            ' and reach RMRException as Nothing; the other columns are passed as they are.
            If Not exceptions.Tables(0).Rows(0).Item("BaseRMR") Is DBNull.Value Then
                baseRMR = exceptions.Tables(0).Rows(0).Item("BaseRMR")
            Else
                baseRMR = Nothing
            End If

            Dim marketRate As Nullable(Of Decimal)
            If Not exceptions.Tables(0).Rows(0).Item("MarketRate") Is DBNull.Value Then
                marketRate = exceptions.Tables(0).Rows(0).Item("MarketRate")
            Else
                marketRate = Nothing
            End If
            ' The argument order must match the RMRException constructor parameter order, because
            ' the values are passed by position.
            RMRexceptions.Add(New RMRException(exceptions.Tables(0).Rows(0).Item("ScheduleDetailID"),
                                               exceptions.Tables(0).Rows(0).Item("ScheduleID"),
                                             exceptions.Tables(0).Rows(0).Item("ProviderTypeID"),
                                             exceptions.Tables(0).Rows(0).Item("ProviderType"),
                                             exceptions.Tables(0).Rows(0).Item("AgeBracket"),
                                             exceptions.Tables(0).Rows(0).Item("PaymentTypeID"),
                                             exceptions.Tables(0).Rows(0).Item("PaymentType"),
                                             exceptions.Tables(0).Rows(0).Item("StartTime"),
                                             exceptions.Tables(0).Rows(0).Item("StopTime"),
                                             exceptions.Tables(0).Rows(0).Item("Hours"),
                                             exceptions.Tables(0).Rows(0).Item("WeeklyHours"),
                                             exceptions.Tables(0).Rows(0).Item("CareTimeCode"),
                                             exceptions.Tables(0).Rows(0).Item("CareTime"),
                                             exceptions.Tables(0).Rows(0).Item("RateTypeID"),
                                             exceptions.Tables(0).Rows(0).Item("RateType"),
                                             exceptions.Tables(0).Rows(0).Item("Rate"),
                                             exceptions.Tables(0).Rows(0).Item("RMRDescriptionID"),
                                             exceptions.Tables(0).Rows(0).Item("RMRDescription"),
                                             exceptions.Tables(0).Rows(0).Item("ScheduleEffectiveDate"),
                                             Utilities.DefaultIfEmpty(exceptions.Tables(0).Rows(0).Item("RMREffectiveDate"), Nothing),
                                             exceptions.Tables(0).Rows(0).Item("MultiplierEffectiveDate"),
                                             exceptions.Tables(0).Rows(0).Item("RMRMultiplier"),
                                             baseRMR,
                                             marketRate,
                                             exceptions.Tables(0).Rows(0).Item("AboveRMR")))
        End If


        Return RMRexceptions
    End Function
    ''' <summary>
    ''' Returns the market rate for a provider, using the provider's own RMR description, or 0 when
    ''' no matching rate exists.
    ''' </summary>
    Public Function ReturnRMR(ProviderID As Integer,
                                intProviderTypeID As Integer,
                                strRateTypeCode As String,
                                strCareTimeCode As String,
                                sngAge As Single,
                                dteAsOf As Date,
                                Optional booSpecial As Boolean = False,
                                Optional booWeekend As Boolean = False,
                                Optional booEvening As Boolean = False,
                                Optional booExceptionalNeeds As Boolean = False,
                                Optional booSeverelyHandicapped As Boolean = False,
                                Optional sngEveningWeekendPercent As String = Nothing) As Decimal

        Dim MultipliersList As New List(Of String)
        Dim sngMultiplierValue As Single
        Dim curMarketRate As Decimal = 0
        Dim booMultiplierMayVary As Boolean
        booMultiplierMayVary = True
        Dim intRMRDescriptionID As Integer = 1

        Dim db As DatabaseUtilities = New DatabaseUtilities(_CAREDataRepository.Entities.Connection)
        ' The evening/weekend codes are kept when the IgnoreEveningWeekend option is 0, when the
        ' provider type is exempt, or when the rate type is not 01. For example, a non-exempt
        ' provider with rate type 01 and the option set to 1 gets no weekend or evening
        ' multiplier.
        booUseEWMultiplier = db.GetSystemOption("IgnoreEveningWeekend") = 0

        ' First throws when no provider type has this ID.
        booUseEWMultiplier = booUseEWMultiplier Or _CAREDataRepository.Entities.ProviderTypes.First(Function(t) t.ID = intProviderTypeID).Exempt
        booUseEWMultiplier = booUseEWMultiplier Or (strRateTypeCode <> conSpecialNeedCode)

        ' booMultiplierMayVary is always True here, so the special need, exceptional needs and
        ' severely handicapped flags alone decide codes 01, 04 and 05.
        If booSpecial And booMultiplierMayVary Then
            MultipliersList.Add(conSpecialNeedCode)
        End If

        If booWeekend And booUseEWMultiplier Then
            MultipliersList.Add(conWeekendCode)
        End If
        If booEvening And booUseEWMultiplier Then
            MultipliersList.Add(conEveningCode)
        End If
        If booExceptionalNeeds And booMultiplierMayVary Then
            MultipliersList.Add("04")
        End If
        If booSeverelyHandicapped And booMultiplierMayVary Then
            MultipliersList.Add("05")
        End If

        ' The provider must exist; otherwise objProvider is Nothing and reading RMRDescriptionID
        ' on the next line throws.
        Dim objProvider As Provider = _CAREDataRepository.Entities.Providers.FirstOrDefault(Function(e) e.ID = ProviderID)

        intRMRDescriptionID = objProvider.RMRDescriptionID


        'Get Multiplier value for the provider type and effective date

        sngMultiplierValue = ReturnMultiplier(intProviderTypeID, MultipliersList, dteAsOf, intRMRDescriptionID, sngEveningWeekendPercent)

        'Get dates of any regional market rates 

        Dim dteMaxRmrEffDate As Nullable(Of Date)

        'Get date of latest Regional Market Rate
        dteMaxRmrEffDate = _CAREDataRepository.Entities.RegionalMarketRates.Where(Function(e) e.RMRDescriptionID = intRMRDescriptionID And e.EffectiveDate <= dteAsOf).Max(Function(e) e.EffectiveDate)
        ' When no rate for this RMR description is effective on or before dteAsOf, no bracket is
        ' searched and 0 is returned.
        If Not IsNothing(dteMaxRmrEffDate) Then
            ' A bracket matches when MinAge <= age < MaxAge, so age 3.5 falls in a 3-to-6 bracket
            ' and not in a 0-to-3 bracket.
            Dim Ages = From obj In _CAREDataRepository.Entities.AgeBrackets
                       Where (obj.MinAge <= sngAge) AndAlso (obj.MaxAge > sngAge)
            ' If brackets overlap, the last matching bracket that has a rate wins, because
            ' curMarketRate is overwritten on each pass.
            For Each varAge In Ages.ToList
                Dim fkAgeBracketID = varAge.ID
                Dim objWithAge = _CAREDataRepository.Entities.RegionalMarketRates.FirstOrDefault(Function(e) e.ProviderTypeID = intProviderTypeID And e.CareTime.Code = strCareTimeCode And e.RateType.Code = strRateTypeCode And e.AgeBracketID = fkAgeBracketID And e.RMRDescriptionID = intRMRDescriptionID And e.EffectiveDate = dteMaxRmrEffDate)
                If Not objWithAge Is Nothing Then

                    ' The rate and multiplier are multiplied as Single values, then converted back
                    ' and rounded to 2 places with Decimal.Round's default to-even rule. For
                    ' example, 10.00 × 1.25 gives 12.50.
                    curMarketRate = Decimal.Round(CDec(System.Convert.ToSingle(objWithAge.Rate) * sngMultiplierValue), 2)
                End If
            Next
        End If
        Return curMarketRate

    End Function

    ''' <summary>
    ''' Checks an entered rate curRate against the RMR and returns three strings: whether the rate
    ''' is accepted ("True"/"False"), whether override is allowed, and the message, which is Nothing
    ''' when the rate passes.
    ''' </summary>
    Public Function ReturnRMR(lngProviderID As Long, lngProgramID As Long?, intProviderTypeID As Integer, strRateTypeCode As String, strCareTimeCode As String, sngAge As Single, dteAsOf As Date, curRate As Decimal, Optional booSpecial As Boolean = False, Optional booWeekend As Boolean = False, Optional booEvening As Boolean = False, Optional booExceptionalNeeds As Boolean = False, Optional booSeverelyHandicapped As Boolean = False, Optional SchType As String = "", Optional lngScheduleID As Long = Nothing, Optional intPaymentTypeID As Integer = Nothing, Optional sngEveningWeekendPercent As String = Nothing) As List(Of String)
        Dim strRMRvalid As String = Nothing
        Dim booOverride As Boolean
        Dim sngMultiplierValue As Single
        Dim curMarketRate As Decimal
        Dim booSpecialNeedsMultiplier As Boolean
        Dim sngEveningWeekendPercent2 As Decimal
        Dim MultipliersList As New List(Of String)
        Dim booChild As Boolean
        booChild = True

        Dim db As DatabaseUtilities = New DatabaseUtilities(_CAREDataRepository.Entities.Connection)


        ' An Integer compared with Nothing tests for 0, so provider type 0 is treated as missing.
        If intProviderTypeID = Nothing Then
            strRMRvalid = "No provider has been selected or no provider type has been assigned to the provider.  Cannot validate RMR."
            booChild = False
        Else
            booUseEWMultiplier = db.GetSystemOption("IgnoreEveningWeekend") = 0

            booUseEWMultiplier = booUseEWMultiplier Or _CAREDataRepository.Entities.ProviderTypes.First(Function(t) t.ID = intProviderTypeID).Exempt
            booUseEWMultiplier = booUseEWMultiplier Or (strRateTypeCode <> conSpecialNeedCode)

            ' A nonzero schedule ID loads the schedule's SpecialNeedsRMRMultiplier flag; without
            ' one the flag stays False and codes 01, 04 and 05 are never added.
            If lngScheduleID <> Nothing AndAlso lngScheduleID > 0 Then
                Dim schedule = _CAREDataRepository.Entities.Schedules.First(Function(e) e.ID = lngScheduleID)
                booSpecialNeedsMultiplier = schedule.SpecialNeedsRMRMultiplier
            End If

            If booSpecial And booSpecialNeedsMultiplier Then
                MultipliersList.Add(conSpecialNeedCode)
            End If
            If booWeekend And booUseEWMultiplier Then
                MultipliersList.Add(conWeekendCode)
            End If
            If booEvening And booUseEWMultiplier Then
                MultipliersList.Add(conEveningCode)
            End If
            If booExceptionalNeeds And booSpecialNeedsMultiplier Then
                MultipliersList.Add("04")
            End If
            If booSeverelyHandicapped And booSpecialNeedsMultiplier Then
                MultipliersList.Add("05")
            End If

            ' A Nothing string equals "" in Visual Basic comparisons, so it takes the Else branch.
            ' A given percent is a whole number divided by 100, so "25" becomes 0.25.
            If sngEveningWeekendPercent <> "" Then
                If sngEveningWeekendPercent <> 0 Then
                    sngEveningWeekendPercent2 = CDec(sngEveningWeekendPercent) / 100
                Else
                    sngEveningWeekendPercent2 = 0
                End If
            Else
                ' Without a supplied percent, the stored function is asked for the schedule's
                ' evening/weekend percentage only when the schedule ID and payment type are
                ' nonzero and evening/weekend multipliers apply; otherwise 0 is used.
                If lngScheduleID <> Nothing And intPaymentTypeID <> Nothing And booUseEWMultiplier Then

                    sngEveningWeekendPercent2 = _CAREDataRepository.Entities.ValidateRMR_EveningWeekendPercentage(lngScheduleID, intPaymentTypeID, dteAsOf).First
                Else
                    sngEveningWeekendPercent2 = 0
                End If
            End If

            ' The program's UseProviderRMR flag picks the provider's or the program's RMR
            ' description. If either record is missing, intRMRDescriptionID stays 0 and every
            ' later lookup uses description 0.
            Dim prog As Program = _CAREDataRepository.Entities.Programs.FirstOrDefault(Function(e) e.ID = lngProgramID)
            Dim provid As Provider = _CAREDataRepository.Entities.Providers.FirstOrDefault(Function(e) e.ID = lngProviderID)
            Dim intRMRDescriptionID As Int32
            If Not provid Is Nothing And Not prog Is Nothing Then
                If prog.UseProviderRMR = True Then
                    intRMRDescriptionID = provid.RMRDescriptionID
                Else
                    intRMRDescriptionID = prog.RMRDescriptionID
                End If
            End If

            'Get Multiplier value for the provider type and effective date

            sngMultiplierValue = ReturnMultiplier(intProviderTypeID, MultipliersList, dteAsOf, intRMRDescriptionID, sngEveningWeekendPercent2)
            ' Only option value 1 allows override; 0, 2 and any other value leave booOverride
            ' False.
            Dim OverrideRMR As Integer = CInt(db.GetSystemOption("RMROverride"))
            Select Case OverrideRMR
                Case 0
                    booOverride = False
                Case 1 'True
                    booOverride = True
                Case 2 'False
                    booOverride = False
            End Select

            'Get dates of any regional market rates with ANY ages
            Dim rates = _CAREDataRepository.Entities.RegionalMarketRates.Where(Function(e) e.EffectiveDate <= dteAsOf And e.RMRDescriptionID = intRMRDescriptionID).ToList
            ' The latest effective date on or before dteAsOf across all rates of this description,
            ' or Nothing when there are none, which leads to the "No rates" message.
            Dim dteMaxRmrEffDate As Nullable(Of Date) = If(rates.Count > 0, rates.Max(Function(e) e.EffectiveDate), Nothing)
            If Not dteMaxRmrEffDate Is Nothing And dteMaxRmrEffDate <> Date.MinValue Then


                'Get age bracket ID of the age.
                Dim objAgeBracket = _CAREDataRepository.Entities.AgeBrackets.FirstOrDefault(Function(e) sngAge >= e.MinAge And sngAge < e.MaxAge)
                ' Care time and rate type are looked up by ID using the code strings. They must
                ' exist, because objCareTime.ID and objRateType.ID are read without checks.
                Dim objCareTime = _CAREDataRepository.Entities.CareTimes.FirstOrDefault(Function(e) e.ID = strCareTimeCode)
                Dim objRateType = _CAREDataRepository.Entities.RateTypes.FirstOrDefault(Function(e) e.ID = strRateTypeCode)
                ' A zero entered rate skips the check entirely: the result stays accepted with no
                ' message.
                If Not curRate = 0 Then
                    If Not objAgeBracket Is Nothing Then

                        'Get market rate for the correct Regional Market Rate Date
                        Dim objWithAge = _CAREDataRepository.Entities.RegionalMarketRates.FirstOrDefault(Function(e) e.ProviderTypeID = intProviderTypeID And e.CareTimeID = objCareTime.ID And e.RateTypeID = objRateType.ID And e.AgeBracketID = objAgeBracket.ID And e.EffectiveDate = dteMaxRmrEffDate And e.RMRDescriptionID = intRMRDescriptionID)
                        ' No rate row exists for this combination on the latest date. The rate is
                        ' rejected either way, and override only adds the question.
                        If objWithAge Is Nothing Then

                            strRMRvalid = "The Regional Market Rate for the "
                            ' Both checks test for Nothing, so any SchType that is not Nothing,
                            ' including the default "", is placed before the care time name
                            ' followed by a space.
                            If SchType Is Nothing Then
                                strRMRvalid = strRMRvalid & objCareTime.Name
                            Else
                                If SchType Is Nothing Then
                                    strRMRvalid = strRMRvalid & objCareTime.Name
                                Else
                                    strRMRvalid = strRMRvalid & SchType & " " & objCareTime.Name
                                End If
                            End If
                            strRMRvalid = strRMRvalid & " schedule you entered has not been set up for:" & vbNewLine & vbNewLine
                            strRMRvalid = strRMRvalid & "Effective Date: " & dteMaxRmrEffDate & vbNewLine
                            strRMRvalid = strRMRvalid & "Provider Type: " & _CAREDataRepository.Entities.ProviderTypes.First(Function(t) t.ID = intProviderTypeID).Name & vbNewLine
                            strRMRvalid = strRMRvalid & "Age Bracket: " & objAgeBracket.Name & vbNewLine
                            strRMRvalid = strRMRvalid & "Rate Type: " & objRateType.Name
                            If booOverride = True Then
                                strRMRvalid = strRMRvalid & vbNewLine & "Do you want to override RMR?"
                                booChild = False
                            Else
                                booChild = False
                            End If
                        Else
                            ' The entered rate fails only when it is strictly above the rounded
                            ' market rate. For example, 8.40 × 1.1 gives 9.24, so 9.25 is rejected
                            ' and 9.24 passes.
                            curMarketRate = Decimal.Round(CDec(System.Convert.ToSingle(objWithAge.Rate) * sngMultiplierValue), 2)

                            ' curMarketRate already has 2 decimals, so this rounding leaves it
                            ' unchanged.
                            Dim round As Decimal = Math.Round(curMarketRate, 2, MidpointRounding.AwayFromZero)
                            If curRate > round Then

                                strRMRvalid = "The "
                                If SchType Is Nothing Then
                                    strRMRvalid = strRMRvalid & objCareTime.Name
                                Else
                                    If SchType Is Nothing Then
                                        strRMRvalid = strRMRvalid & objCareTime.Name
                                    Else
                                        strRMRvalid = strRMRvalid & SchType & " " & objCareTime.Name
                                    End If
                                End If
                                strRMRvalid = strRMRvalid & " rate you entered exceeds the Regional Market Rate of " & Format(curMarketRate, "Currency") & " for:" & vbNewLine & vbNewLine
                                strRMRvalid = strRMRvalid & "Effective Date: " & dteMaxRmrEffDate & vbNewLine
                                strRMRvalid = strRMRvalid & "Provider Type: " & _CAREDataRepository.Entities.ProviderTypes.First(Function(t) t.ID = intProviderTypeID).Name & vbNewLine
                                strRMRvalid = strRMRvalid & "Age Bracket: " & objAgeBracket.Name & vbNewLine
                                strRMRvalid = strRMRvalid & "Rate Type: " & objRateType.Name
                                If booOverride = True Then
                                    strRMRvalid = strRMRvalid & vbNewLine & "Do you want to override RMR?"
                                    booChild = False
                                Else
                                    booChild = False
                                End If
                            End If
                        End If
                    Else
                        ' A missing age bracket sets a message but leaves the rate accepted and
                        ' asks no override question.
                        strRMRvalid = "No age bracket has been entered in Age Bracket Setup for age" & sngAge.ToString & ".  Correct this data before entering rates."
                    End If
                End If
            Else
                ' No rate is effective for this description on or before dteAsOf, so the rate is
                ' rejected, with an override question only when override is allowed.
                strRMRvalid = "No rates have been entered for an effective date in the appropriate time period.  " & vbNewLine
                If booOverride = True Then
                    strRMRvalid = strRMRvalid & vbNewLine & "Do you want to override RMR?"
                    booChild = False
                Else
                    strRMRvalid = strRMRvalid & "Cannot validate RMR.  Correct this data before entering rates."
                    booChild = False
                End If
            End If
        End If
        ' The collection initializer turns the two Booleans into "True"/"False" strings, so
        ' callers read indexes 0 and 1 as text; index 2 may be Nothing.
        Return New List(Of String) From {booChild, booOverride, strRMRvalid}

    End Function
    ''' <summary>
    ''' Returns the largest multiplier among the requested codes, taken from the latest multiplier
    ''' effective date on or before dteEffectiveDate, filtered by the provider type's exempt status
    ''' and, for codes 06 and 07, by evening/weekend percent bands; it returns 1 when none apply.
    ''' </summary>
    Public Function ReturnMultiplier(intProviderTypeID As Integer, strCode As List(Of String), dteEffectiveDate As Date, lngRMRDescriptionID As Long, Optional ByVal varEveningWeekendPercent As Nullable(Of Decimal) = Nothing) As Single
        Dim dteMaxEffDate As Nullable(Of Date)
        Dim booExempt As Boolean

        Dim strLevelOfCareCodes As New List(Of String)
        strLevelOfCareCodes.Add("06") 'level 1 upgrade 
        strLevelOfCareCodes.Add("07") 'level 2 upgrade
        ' AddRange works on the caller's own list object, so the caller's MultipliersList also
        ' gains 06 and 07.
        If booUseEWMultiplier = True Then
            If strCode Is Nothing Then
                strCode = New List(Of String)
            End If
            strCode.AddRange(strLevelOfCareCodes)
        End If
        varEveningWeekendPercent = Utilities.DefaultIfEmpty(varEveningWeekendPercent, 0)

        ' One maximum date is taken across all multiplier codes. A code whose newest row is older
        ' than the newest row of any code is dropped; for example, if code 02's newest row is
        ' older than code 01's newest, code 02 gets no multiplier.
        dteMaxEffDate = _CAREDataRepository.Entities.RMRMultipliers.Where(Function(e) e.EffectiveDate <= dteEffectiveDate).Max(Function(e) CType(e.EffectiveDate, Date?))
        booExempt = _CAREDataRepository.Entities.ProviderTypes.First(Function(pt) pt.ID = intProviderTypeID).Exempt


        'Load collection with multipliers that apply to provider type and code
        Dim multipliers As IQueryable(Of RMRMultiplier)

        ' strCode.Contains becomes an IN test on Code in the database query.
        multipliers = _CAREDataRepository.Entities.RMRMultipliers.Where(Function(mult) strCode.Contains(mult.Code))
        multipliers = multipliers.Where(Function(mult) mult.EffectiveDate = dteMaxEffDate)
        If booExempt Then
            multipliers = multipliers.Where(Function(mult) mult.AppliesToExempt = True)
        Else
            multipliers = multipliers.Where(Function(mult) mult.AppliesToNonExempt = True)
        End If

        'logic for evening weekend
        'Apply added care evening weekend changes
        multipliers = multipliers.Where(Function(mult) Not strLevelOfCareCodes.Contains(mult.Code) Or
                     (strLevelOfCareCodes.Contains(mult.Code) And
                      ((mult.EveningWeekendFromRelation = 1 And
                        varEveningWeekendPercent > mult.EveningWeekendFromPercent) Or
                       (mult.EveningWeekendFromRelation = 2 And
                        varEveningWeekendPercent >= mult.EveningWeekendFromPercent)) And
                      ((mult.EveningWeekendToRelation = 1 And
                        varEveningWeekendPercent < mult.EveningWeekendToPercent) Or
                       (mult.EveningWeekendToRelation = 2 And
                        varEveningWeekendPercent <= mult.EveningWeekendToPercent))))


        Dim curMultiplier As Nullable(Of Decimal)
        ' Multipliers are not combined: with weekend 1.1 and special need 1.5 both matching, the
        ' result is 1.5.
        If multipliers.Count > 0 Then
            curMultiplier = multipliers.Max(Function(mult) mult.Multiplier)
        End If

        ' With no matching row the multiplier is 1, so the market rate is used unchanged.
        If IsNothing(curMultiplier) Then
            curMultiplier = 1
        End If

        ' The Decimal result is narrowed to Single, so callers multiply with single precision.
        ReturnMultiplier = curMultiplier

    End Function
    
End Class
