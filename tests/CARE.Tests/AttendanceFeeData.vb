' Builds a billing scenario of its own in the database for each test and gives the tests plain SQL
' access to the database the site uses. The constructor makes the family, child, provider,
' program, schedule and detail rows in one statement. It then makes sure a care time covers the
' daily hours, draws a family size, adds three fee brackets under that size and sets the income,
' so the fee procedures read brackets and income that only this instance wrote. PostMarchFees and
' Balance drive and read the ledger. Scalar and Execute both go through Row, which opens a new
' connection for each call.
Imports Npgsql

''' <summary>
''' Rows the attendance and family fee tests make for themselves: a family of the seeded division with one child
''' scheduled at a new provider through March 2025, Monday to Friday 8:00 to 13:00 (5 hours, 21 days) in a new
''' program, and a family fee schedule of its own family size (so no other rows match it).
''' </summary>
Friend Class AttendanceFeeData
    ''' <summary>
    ''' Filled from the constructor's one returning row in this order; FamilySize is drawn
    ''' afterwards and also keys the fee brackets and the income history.
    ''' </summary>
    Public FamilyID, ChildID, ProviderID, ProgramID, ScheduleID, FamilySize As Integer
    ''' <summary>
    ''' The period every March helper passes to the procedures; it matches the schedule's dates in
    ''' the constructor.
    ''' </summary>
    Public Shared ReadOnly MarchStart As New Date(2025, 3, 1)
    Public Shared ReadOnly MarchStop As New Date(2025, 3, 31)
    ''' <summary>
    ''' Shared, so instances made one after another draw different sizes from one sequence.
    ''' </summary>
    Private Shared ReadOnly Random As New Random()

    ''' <summary>A scenario: income 4000 for its family size, fee brackets 3000 (3/6), 3500 (4/8) and 5000 (9/18)
    ''' part-time/full-time a day, so March's part-time fee is 21 days at 4.</summary>
    Public Sub New(Optional hours As Integer = 5)
        ' Each CTE feeds the next through FROM joins: ch needs fam, pv needs rmr, sc needs ch and
        ' pv, and sd needs sc, prog, pt and rt, so one round trip creates everything and returns
        ' the keys. @p1 sets both Hours and StopTime: with 5 it stores 08:00 to 13:00 and Hours 5.
        ' generate_series(2, 6) gives five day links, and the sixth returned value counts them.
        Dim ids = Row("WITH
             pt AS (INSERT INTO ""tlkpPaymentType"" (""PaymentType"",""PaymentTypeCode"",""ShowTSE"") VALUES ('Daily ' || @p0,'D',true) RETURNING ""PaymentTypeID""),
             rt AS (SELECT 2 AS ""RateTypeID""),
             prog AS (INSERT INTO ""tblProgram"" (""ProgramName"",""ProgramCode"",""Inactive"",""RMRDescriptionID"",""UseProviderRMR"") VALUES ('Program ' || @p0,'T',false,0,false) RETURNING ""ProgramID""),
             fam AS (INSERT INTO ""tblFamily"" (""PrimaryFirstName"",""PrimaryLastName"",""WaiveFee"",""Spanish"",""SingleParent"",""Paperless"",""DivisionID"",""SSNConsent"",""Certified"",""OnAid"",""NoLongerOnAid"",""TwoParent"",""SecondaryAddSMS"",""PrimaryAddSMS"")
                VALUES ('Pat','Family ' || @p0,false,false,true,false,1,false,true,false,false,false,false,false) RETURNING ""FamilyID""),
             ch AS (INSERT INTO ""tblChild"" (""FamilyID"",""FirstName"",""LastName"",""BirthDate"",""ConcurrentCare"",""LOA"",""FosterChild"",""GuardianChild"",""Exclude9600"",""CD9608OnFile"",""EntryDate"",""ExcludeFromFoodProgram"")
                SELECT ""FamilyID"",'Kim','Child ' || @p0,'2021-05-01',false,false,false,false,false,false,now(),false FROM fam RETURNING ""ChildID""),
             rmr AS (INSERT INTO ""tlkpRMRDescription"" (""RMRDescription"") VALUES ('RMR ' || @p0) RETURNING ""RMRDescriptionID""),
             pv AS (INSERT INTO ""tblProvider"" (""ProviderName"",""ProviderCategory"",""HoldPayments"",""AbsenceCharge"",""FCCNetwork"",""Relative"",""Denied"",""SpanishSpeaking"",""Paperless"",""TrustlineApproval"",""AgencyOwnedCenter"",""Purge"",""ICReport"",""RMRDescriptionID"",""LimitPrograms"",""InitialSave"")
                SELECT 'Provider ' || @p0,1,false,true,false,false,false,false,false,false,false,false,false,rmr.""RMRDescriptionID"",0,true FROM rmr RETURNING ""ProviderID""),
             sc AS (INSERT INTO ""tblSchedule"" (""ChildID"",""ProviderID"",""StartDate"",""StopDate"",""PrimaryProvider"",""IncludeInProjection"",""IncludeInFamilyFee"",""PayFamily"",""Related"",""SiblingDiscount"",""PayActual"",""PayEnrolled"",""Premium"",""SpecialNeedsRMRMultiplier"",""UseCurrentDate"",""EntryDate"",""AgeGroupID"")
                SELECT ch.""ChildID"",pv.""ProviderID"",'2025-03-01','2025-03-31',true,true,true,false,false,false,false,true,false,false,false,now(),0 FROM ch, pv RETURNING ""ScheduleID""),
             sd AS (INSERT INTO ""tblScheduleDetail"" (""ScheduleID"",""PaymentTypeID"",""Variable"",""StartTime"",""StopTime"",""Hours"",""Evening"",""Weekend"",""RateTypeID"",""FullTimeRate"",""PartTimeRate"",""ProgramID"",""Breakfast"",""Lunch"",""Snack"",""Dinner"",""FixedFee"")
                SELECT sc.""ScheduleID"",pt.""PaymentTypeID"",false,'1900-01-01 08:00','1900-01-01 08:00'::timestamp + @p1 * interval '1 hour',@p1,false,false,rt.""RateTypeID"",40,25,prog.""ProgramID"",false,true,true,false,false FROM sc, prog, pt, rt RETURNING ""ScheduleDetailID""),
             dd AS (INSERT INTO ""tlnkScheduleDetailDay"" (""ScheduleDetailID"",""DayID"") SELECT sd.""ScheduleDetailID"", g FROM sd, generate_series(2, 6) g RETURNING 1)
            SELECT fam.""FamilyID"", ch.""ChildID"", pv.""ProviderID"", prog.""ProgramID"", sc.""ScheduleID"", (SELECT count(*) FROM dd)::int FROM fam, ch, pv, prog, sc", TestData.UniqueText(), hours)
        ' Adds the catch-all care time only when no row already has HoursStart <= hours <
        ' HoursStop. With 5 hours a row from 0 to 24.01 covers it, so later instances add nothing.
        Execute("INSERT INTO ""tlkpCareTime"" (""CareTime"",""CareTimeCode"",""HoursStart"",""HoursStop"") SELECT 'Any', 'A', 0, 24.01
            WHERE NOT EXISTS (SELECT 1 FROM ""tlkpCareTime"" WHERE ""HoursStart"" <= @p0 AND ""HoursStop"" > @p0)", hours)
        FamilyID = ids(0) : ChildID = ids(1) : ProviderID = ids(2) : ProgramID = ids(3) : ScheduleID = ids(4)
        ' Random.Next excludes its upper bound, so sizes run from 1000 to 29999.
        FamilySize = Random.Next(1000, 30000)
        Execute("INSERT INTO ""tsysFamilyFee"" (""EffectiveDate"",""FamilySize"",""FamilyIncome"",""PTFee"",""FTFee"",""Percentile"") VALUES
            ('2024-07-01',@p0,3000,3,6,0),('2024-07-01',@p0,3500,4,8,0),('2024-07-01',@p0,5000,9,18,0)", FamilySize)
        ' 4000 lies between the 3500 and 5000 brackets. The tests expect the 3500 bracket's 4 a
        ' day part-time, 8 with 6 hours, 9 and 18 at an income of 5000, and no fee below 3000.
        SetIncome(4000)
    End Sub

    ''' <summary>The family's income from January 2025.</summary>
    Public Sub SetIncome(income As Decimal)
        ' Delete first so the family keeps exactly one income row and SetIncome can be called
        ' again to change it.
        Execute("DELETE FROM ""tblFamilyIncomeFeeHistory"" WHERE ""FamilyID"" = @p0", FamilyID)
        ' Size must equal FamilySize, or no bracket row would match this income. The January date
        ' puts the row in force for March.
        Execute("INSERT INTO ""tblFamilyIncomeFeeHistory"" (""FamilyID"",""IncomeAssessment"",""EffectiveDate"",""Size"",""IncomeTotal"",""FamilyFeeType"",""WaiveFee"",""WaiveFoodProgramEligibility"",""InitialStateMedian"")
            VALUES (@p0,0,'2025-01-01',@p1,@p2,0,false,false,false)", FamilyID, FamilySize, income)
    End Sub

    ''' <summary>Posts March's fees to the ledger the way the fee entry and queue screens do; the invoice number.</summary>
    Public Function PostMarchFees() As Integer
        ' Three steps in order: spCalc (option 3) calculates March's fees, spAR_InsertFee moves
        ' them to the fee queue, and spAR_InsertLedger posts the queue to the ledger under a 1
        ' April invoice date.
        Execute("SELECT ""spCalc""(""criOption"" => 3, ""criFamilyID"" => @p0, ""criStartDate"" => @p1, ""criStopDate"" => @p2, ""criUserID"" => 1)", FamilyID, MarchStart, MarchStop)
        Execute("SELECT ""spAR_InsertFee""(""criFamilyID"" => @p0, ""criUserID"" => 1)", FamilyID)
        Execute("SELECT ""spAR_InsertLedger""(""criFamilyID"" => @p0, ""criInvoiceDate"" => @p1)", FamilyID, New Date(2025, 4, 1))
        ' The family's highest invoice number. Right after the first posting that is March's
        ' invoice; a later posting would return the newer one.
        Return Scalar("SELECT max(""InvoiceID"") FROM ""tblARLedger"" WHERE ""FamilyID"" = @p0", FamilyID)
    End Function

    Public Function Balance() As Decimal
        ' Voided lines are left out and coalesce gives 0 for a family with no ledger lines. After
        ' PostMarchFees at income 4000 this is 84.
        Return Scalar("SELECT coalesce(sum(""Total""), 0) FROM ""tblARLedger"" WHERE ""FamilyID"" = @p0 AND NOT ""Void""", FamilyID)
    End Function

    ''' <summary>
    ''' The first column of the first row, or Nothing when the statement returns no row. A SQL NULL
    ''' in that column comes back as DBNull.Value, not Nothing.
    ''' </summary>
    Public Shared Function Scalar(sql As String, ParamArray args() As Object) As Object
        Dim r = Row(sql, args)
        Return If(r Is Nothing, Nothing, r(0))
    End Function

    ''' <summary>
    ''' Runs the statement through Row and discards whatever it returns.
    ''' </summary>
    Public Shared Sub Execute(sql As String, ParamArray args() As Object)
        Row(sql, args)
    End Sub

    ''' <summary>The first row of a statement with parameters @p0, @p1 ..., on the database the program uses.</summary>
    Public Shared Function Row(sql As String, ParamArray args() As Object) As Object()
        ' The Entity Framework context is built only to read its store connection string, so the
        ' tests query the same database as the site.
        Using entities As New CAREData.CAREEntities, connection As New NpgsqlConnection(CType(entities.Connection, System.Data.Entity.Core.EntityClient.EntityConnection).StoreConnection.ConnectionString)
            connection.Open()
            Using command As New NpgsqlCommand(sql, connection)
                For i = 0 To args.Length - 1
                    ' Arguments bind by position to @p0, @p1, ... with no null mapping. Tests that
                    ' need DBNull have to pass it themselves.
                    command.Parameters.AddWithValue("p" & i, args(i))
                Next
                Using reader = command.ExecuteReader()
                    ' Only the first row is read; any further rows are dropped when the reader
                    ' closes.
                    If Not reader.Read() Then Return Nothing
                    Dim values(reader.FieldCount - 1) As Object
                    reader.GetValues(values)
                    Return values
                End Using
            End Using
        End Using
    End Function
End Class
