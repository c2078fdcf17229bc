' Serves the Ajax calls and form posts behind provider payment entry: recomputing a line total,
' creating a payment detail, calculating payments for a child and provider over a date range,
' loading attendance sheet data, checking for duplicate or on-hold payments, and submitting the
' payment. Most actions read posted values, pass them to the _PPRepository field shared across the
' partial class, and return JSON whose property names the browser script reads. When a form field
' arrives as a comma-joined list, several actions keep only its first element before parsing it.
' SubmitPayment is the exception that redirects to Index, passing its outcome through TempData.
Imports System.Web.Mvc
Imports CAREData
Imports CAREWeb.ViewModels

Namespace CAREWeb.Areas.ProviderPayment.Controllers
'//////////////////////////////////////////////////////////////////////////////////////////////////
Partial Public Class ProviderPaymentEntryController
    Inherits SecureController

#Region " RecalcTotal "
    ''' <summary>
    ''' Missing Rate or Unit count as 0 through DefaultIfEmpty, so an empty field gives a total of 0
    ''' rather than an error. The product is taken from the unrounded unit value, and only the
    ''' result is rounded.
    ''' </summary>
    Function RecalcTotal(Rate As Decimal?, Unit As Decimal?) As JsonResult
        Dim unitValue As Decimal = DefaultIfEmpty(Unit, 0D)
        Dim total As Decimal = DefaultIfEmpty(Rate, 0D) * unitValue

        unitValue = Math.Round(unitValue, 2)
        Unit = unitValue.ToString

        ' Rounding is done after multiplying and uses AwayFromZero rather than banker's rounding.
        ' For example, Rate 10 and Unit 1.005 give 10.050, which returns 10.05, and Rate 0.125 and
        ' Unit 1 give 0.13 where banker's rounding would give 0.12.
        total = Decimal.Round(total, 2, MidpointRounding.AwayFromZero)

        Return Json(New With {.total = total}, JsonRequestBehavior.AllowGet)
    End Function
#End Region

#Region " CreateDetail "
    ''' <summary>
    ''' Creates one payment entry from the posted form and returns its ID as result, or result 0
    ''' with the exception message on any failure. The entry starts from _PPRepository.New keyed by
    ''' child, provider and dates. Normalized Rate, Units and Total are written back into the form,
    ''' a fixed list of fields is bound, and the related lookup entities are attached by ID before
    ''' saving.
    ''' </summary>
    <AcceptVerbs(HttpVerbs.Post)>
    <ValidateInput(False)>
    Public Function CreateDetail(entryData As FormCollection) As JsonResult

        Dim ppEntry = _PPRepository.[New](entryData("ChildID"), entryData("ProviderID"), entryData("StartDate"), entryData("StopDate"))

        'compute Rate * Unit
        entryData("Rate") = entryData("Rate").Replace("$", "") '//if want to remove "," put it in here too.
        ' Rate has had its "$" stripped just above so it can be parsed. Missing Units or Rate fall
        ' back to 0.
        Dim Unit As Decimal = DefaultIfEmpty(entryData("Units"), 0D)
        ' The total uses the units before rounding. For example, Rate "$8.50" and Units "3.333"
        ' give 28.3305, so Total is stored as 28.33 while Units is stored as 3.33.
        Dim total As Decimal = DefaultIfEmpty(entryData("Rate"), 0D) * Unit

        Unit = Math.Round(Unit, 2, MidpointRounding.AwayFromZero)

        ' The rounded values are written back into entryData so that UpdateModel binds them
        ' instead of the raw posted text.
        entryData("Units") = Unit.ToString

        entryData("Total") = Decimal.Round(total, 2, MidpointRounding.AwayFromZero)

        ' The whitelist limits binding to these properties, so posted keys such as ChildID and
        ' ProviderID are not bound again; they were already passed to New. A lookup with no
        ' matching ID makes First throw, and the Catch below reports it as result 0.
        Try
            'Bind the values from the entryData to the new Entry model 
            UpdateModel(Of ProviderPaymentEntry)(ppEntry, New String() {"StartDate",
                                                                        "StopDate",
                                                                        "Evening",
                                                                        "Weekend",
                                                                        "Breakfast",
                                                                        "Lunch",
                                                                        "Snack",
                                                                        "Dinner",
                                                                        "Rate",
                                                                        "Units",
                                                                        "Total",
                                                                        "Notes",
                                                                        "FamilySpecialistNotes"}, entryData.ToValueProvider())


            'If there is ProgramID in formdata then update in repository
            Dim ID As String = entryData("ProgramID")
            ' In VB, comparing a String with Nothing also treats an empty string as Nothing, so
            ' both a missing key and a blank value skip the lookup.
            If ID <> Nothing Then
                ppEntry.Program = _PPRepository.Programs.Where(Function(a) a.ID = ID).First
            End If

            'Add Schedule to ppEntry from the Payorment Entry table.
            ID = entryData("ScheduleID")
            If ID <> Nothing Then
                ' The schedule is searched only among schedules for the same child, provider and
                ' dates. When no ScheduleID is posted, the schedule is cleared explicitly instead
                ' of being left as New set it.
                ppEntry.Schedule = _PPRepository.Schedules(entryData("ChildID"), entryData("ProviderID"), entryData("StartDate"), entryData("StopDate")).Where(Function(a) a.ID = ID).First
            Else
                ppEntry.Schedule = Nothing
            End If

            'Add ScheduleDetails to ppEntry from the Payorment Entry table.
            ID = entryData("ScheduleDetailID")
            If ID <> Nothing Then

                ' Details are filtered by the posted ScheduleID, so a ScheduleDetailID only
                ' resolves when a matching ScheduleID was also sent.
                ppEntry.ScheduleDetail = _PPRepository.ScheduleDetails(entryData("ScheduleID")).Where(Function(a) a.ID = ID).First
            Else
                ppEntry.ScheduleDetail = Nothing
            End If

            'Add other related entities to ppEntry from the Payorment Entry table.
            ID = entryData("PaymentTypeID")
            ' PaymentType, RateType and CareTime are only assigned when an ID is posted; otherwise
            ' they keep whatever New gave them.
            If ID <> Nothing Then
                ppEntry.PaymentType = _PPRepository.PaymentTypes.Where(Function(a) a.ID = ID).First
            End If

            ID = entryData("RateTypeID")
            If ID <> Nothing Then
                ppEntry.RateType = _PPRepository.RateTypes.Where(Function(a) a.ID = ID).First
            End If

            ID = entryData("CareTimeID")
            If ID <> Nothing Then
                ppEntry.CareTime = _PPRepository.CareTimes.Where(Function(a) a.ID = ID).First
            End If

            ' ppEntry.ID is read after this call to build the success response, so it must hold
            ' the saved entry's identity.
            _PPRepository.Create(ppEntry)

            ViewData("Mode") = "Add"

        Catch ex As Exception
            ' Any failure returns result 0, which is the value the page checks to detect an error.
            ViewData("Error") = ex.Message
            ppEntry = New ProviderPaymentEntry
            Return Json(New With {.result = 0, .message = ex.Message}) '//Return 0 so the UI code will just check if the result = 0 to see if there was an error.

        End Try

        Return Json(New With {.result = ppEntry.ID}) ' Return the ID so the view will have it in order to pass to Submit.
    End Function
#End Region

#Region " CalculatePayment "
    ''' <summary>
    ''' Calculates the payments. 
    ''' </summary>
    ''' <returns>Cennot just return the result from PPRepository.Calculate because the data must be 
    ''' returned in a JSON format parsable by the Ajax systems in the browser.
    ''' </returns>
    ''' <remarks>Cennot just return the result from PPRepository.Calculate because the data must be 
    ''' returned in a JSON format parsable by the Ajax systems in the browser.</remarks>
    <AcceptVerbs(HttpVerbs.Post)>
    Function CalculatePayment(ByVal childID As Integer?, ByVal providerID As Integer?, ByVal startDate As Date?, ByVal stopDate As Date?, ByVal PaymentSource As Integer?, ByVal Notes As String, ByVal FamilySpecialistNotes As String) As JsonResult

        ' Calculates payments for one child and provider over a date range. Edit rights from
        ' ValidateRights must equal 1 before a TEMP source (2) moves temporary data to permanent
        ' or updates attendance notes. pvAlert and schedAlert are returned as empty strings here.
        Dim validationErrors As String
        Dim warningMessage As String
        Dim valditionMessage As String
        Dim ppRights = _PPRepository.ValidateRights(childID, providerID, "Edit")

        ' A Nothing PaymentSource compares as Nothing, which AndAlso treats as False, so no
        ' transfer happens. The transfer runs before Calculate is called.
        If PaymentSource = 2 AndAlso ppRights = 1 Then
            _PPRepository.TempToPermTransfer(childID, providerID, startDate, stopDate)
        End If

        ' Only sources 2 and 3 set the temp flag for Calculate. Any other value, including
        ' Nothing, passes False.
        Dim temp As Boolean = If(PaymentSource = 2 OrElse PaymentSource = 3, True, False) '2 = TEMP, 3 = PERM: both calculate from the attendance, PaymentSource from ProviderPaymentConflict JAPT-832
        Dim BR_157 = _PPRepository.Calculate(childID, providerID, startDate, stopDate, temp)
        warningMessage = ""
        validationErrors = ""

        valditionMessage = _PPRepository.ValidateTimeSheetDates(childID, providerID, startDate, stopDate)

        ' Notes are written only for a TEMP source with edit rights, and only when at least one of
        ' the two note fields was posted.
        If PaymentSource = 2 AndAlso ppRights = 1 AndAlso
            ((Not FamilySpecialistNotes Is Nothing) Or (Not Notes Is Nothing)) Then
            _PPRepository.UpdateAttendanceNotes(childID, providerID, startDate, stopDate, Notes, FamilySpecialistNotes)
        End If


        Return Json(New With {.result = BR_157, .datesErrorMsg = valditionMessage, .pvAlert = warningMessage, .schedAlert = validationErrors, .isValidRights = ppRights})
    End Function
#End Region

#Region " SetAttendanceSheetID "
    ''' <summary>
    ''' Loads an attendance sheet and returns the child, provider, dates, absence counts, rights and
    ''' provider list the page fills itself from. The repository result is late-bound Object, so its
    ''' members are resolved at run time. When ValidateTimeSheetID is not 0, the IDs stay 0 and the
    ''' dates, absence count and control number stay Nothing, though ChildName and the provider list
    ''' are still read from data.
    ''' </summary>
    <HttpGet()>
    Function SetAttendanceSheetID(ByVal attendanceSheetID As Integer?) As JsonResult

        Dim data As Object = _PPRepository.SetAttendanceSheetID(attendanceSheetID)

        Dim validationResults As Integer = _PPRepository.ValidateTimeSheetID(attendanceSheetID).Result

        Dim ppMessage As Object = Nothing
        Dim startDate As Object = Nothing
        Dim stopDate As Object = Nothing
        Dim ctlNum As Object = Nothing
        Dim childID As Integer = 0
        Dim providerID As Integer = 0
        Dim ppRights As Boolean
        Dim ppParentRights As Integer

        If validationResults = 0 Then
            Dim firstDate As Date = data.AttendanceSheet.StartDate
            Dim LastDate As Date = data.AttendanceSheet.StopDate

            childID = data.AttendanceSheet.ChildID
            'Because of server vs client location issues, convert the date to a string that can be easily parsed by other parts
            'of the overall code (that is, so the code does not have to guess the format of this in order to parse it.
            startDate = firstDate.ToString("d")
            stopDate = LastDate.ToString("d")

            providerID = data.AttendanceSheet.ProviderID

            'Iterate through the time sheets and build the absense count, also pass the control number if it exists.
            ppMessage = PopulateAbsCount(childID, firstDate, LastDate).Content

            ppRights = _PPRepository.ValidateDivision(childID)
            ppParentRights = _PPRepository.ValidateRights(childID, providerID, "Edit")

            ' A default payment source is set only for the first provider in the list, and only
            ' when the list is not empty.
            If data.Providers.count > 0 Then
                _PPRepository.DefaultPaymentSource(childID, data.Providers(0).ID, firstDate, LastDate)
            End If

            'If the auto popuate control number option is set then get the value of the first control number
            ' Let all other objeccts use it to populate the controln number
            ctlNum = ""
            If _PPRepository.GetAutoPopulateCntrlNumSysOpt() Then
                ctlNum = data.AttendanceSheet.ControlNumber
            End If
        End If

        Return Json(New With {.AbsCount = ppMessage, .childID = childID, .childName = data.ChildName, .providerID = providerID, .startDate = startDate, .stopDate = stopDate, .controlNum = ctlNum, .attExist = validationResults, .providers = CreateProviderList(data.Providers), .divRights = ppRights, .hasValidRights = ppParentRights}, JsonRequestBehavior.AllowGet)
    End Function
#End Region

#Region " Authorize Duplicate Submission "
    ''' <summary>
    ''' Reports whether the posted payment duplicates an existing payment or adjustment, or involves
    ''' an on-hold provider, along with the user's edit rights on the two override forms. Missing
    ''' child, provider or program IDs become 0.
    ''' </summary>
    <ValidateInput(False)>
    <HttpPost()>
    Function CheckDuplicatePayment(formData As FormCollection) As JsonResult
        Dim providerID As String
        Dim childID As String = Nothing

        If Not formData("ChildID") Is Nothing Then
            childID = formData("ChildID").Split(",")(0)
        Else
            childID = 0
        End If

        If Not formData("ProviderID") Is Nothing Then
            providerID = formData("ProviderID").Split(",")(0)
        Else
            providerID = 0
        End If

        Dim StartDate As String = If(formData("StartDate") Is Nothing, Nothing, formData("StartDate").Split(",")(0))
        Dim StopDate As String = If(formData("StopDate") Is Nothing, Nothing, formData("StopDate").Split(",")(0))

        Dim programID As String = Nothing
        If Not formData("ProgramID") Is Nothing Then
            programID = formData("ProgramID").Split(",")(0)
        Else
            programID = 0
        End If

        Dim ary() As String = formData("View").Split(",")
        Dim childIDInt As Integer = DefaultIfEmpty(childID, 0)
        ' When the first View value equals PaymentEntryView.Provider, the provider comes from
        ' ProviderID_filter rather than ProviderID. For example, View "1,1" is compared using "1".
        Dim provID As Integer = If(ary(0) = PaymentEntryView.Provider, DefaultIfEmpty(formData("ProviderID_filter"), 0), providerID)
        Dim firstDate As Date = CDate(StartDate)
        Dim LastDate As Date = CDate(StopDate)
        Dim divisionID As Integer = DefaultIfEmpty(formData("DivisionID"), 0)
        Dim progID As Integer = DefaultIfEmpty(programID, 0)

        Dim getDuplicateProviderPaymentFormRights = _CAREDataRepository.SecurityRepository.FindObjectRights("ProviderPaymentEntry_DuplicateSubmissionForm")

        ' All three checks return Byte flags from the repository, passed to the page unchanged
        ' alongside the CanEdit rights.
        Dim valid As Byte = _PPRepository.CheckDuplicatePayment(divisionID, childIDInt, provID, progID, firstDate, LastDate)
        Dim isAdjustment As Byte = _PPRepository.CheckDuplicateAdjustment(childIDInt, provID, firstDate, LastDate)
        Dim OnHoldCheck As Byte = _PPRepository.ValidateOnHoldProvider(divisionID, childIDInt, provID, progID, firstDate, LastDate)
        Dim getOnHoldProviderPaymentFormRights = _CAREDataRepository.SecurityRepository.FindObjectRights("ProviderPaymentEntry_OnHoldProviderPaymentForm")
        Return Json(New With {.duplicatePymnt = valid, .duplicateAdj = isAdjustment, .HasSubmitDuplicateRights = getDuplicateProviderPaymentFormRights.CanEdit, .onHold = OnHoldCheck, .HasOnHoldPvSubmitRights = getOnHoldProviderPaymentFormRights.CanEdit})

    End Function

    ''' <summary>
    ''' Copies the posted payment keys into ViewData so the duplicate-authorization view can repost
    ''' them. Unlike CheckDuplicatePayment, it reads ChildID, ProviderID and ProgramID without
    ''' splitting them on commas.
    ''' </summary>
    <ValidateInput(False)>
    <HttpPost()>
    Function AuthorizeDuplicateSubmission(formData As FormCollection) As ActionResult

        Dim childID = DefaultIfEmpty(formData("ChildID"), 0)

        Dim ary() As String = formData("View").Split(",")
        Dim providerID = If(ary(0) = PaymentEntryView.Provider, DefaultIfEmpty(formData("ProviderID_filter"), 0), DefaultIfEmpty(formData("ProviderID"), 0))
        Dim providerAPID = DefaultIfEmpty(formData("ProviderAPID"), Nothing)
        Dim controlNumber = formData("ControlNumber")
        Dim startDate = formData("StartDate")
        Dim stopDate = formData("StopDate")
        Dim divisionID = DefaultIfEmpty(formData("DivisionID"), 0)
        Dim programID = DefaultIfEmpty(formData("ProgramID"), 0)


        ViewData("ChildID") = childID
        ViewData("View") = ary(0)
        ViewData("ProviderID") = providerID
        ViewData("ProviderAPID") = providerAPID
        ViewData("ControlNumber") = controlNumber
        ViewData("StartDate") = startDate
        ViewData("StopDate") = stopDate
        ViewData("DivisionID") = divisionID
        ViewData("ProgramID") = programID

        Return View()
    End Function
#End Region

    ''' <summary>
    ''' The repository result is indexed by position: item 0 becomes isValid and item 1 becomes
    ''' result.
    ''' </summary>
    Function ValidateRateTypeUnits(ChildID As Integer, ProviderID As Integer, RateTypeID As Integer, CareTimeID As Integer, Units As Decimal, StartDate As DateTime, StopDate As DateTime) As JsonResult
        Dim message = _PPRepository.ValidateRateTypeUnits(ChildID, ProviderID, RateTypeID, CareTimeID, Units, StartDate, StopDate)
        Return Json(New With {.isValid = message.Item(0), .result = message.Item(1)}, JsonRequestBehavior.AllowGet)
    End Function

    Function ValidatePPQLocking() As JsonResult
        ' isValid is 0 when the queue is locked and 1 when it is free. The message is always
        ' built, even when nothing holds the lock.
        Dim checkPPQLocked = If(LockRepository.IsLocked("Provider Payment Queue"), 0, 1)
        Dim msgPPQLocked = "User " & LockRepository.WhoLocked("Provider Payment Queue") & " is processing provider payment in the Provider Payment Queue."
        Return Json(New With {.isValid = checkPPQLocked, .message = msgPPQLocked}, JsonRequestBehavior.AllowGet)
    End Function

#Region " Submit Payment "
    ''' <summary>
    ''' Submits the payment for the posted child, provider and dates, then always redirects to Index
    ''' with the same PPEntryView. TempData RequiredFieldsEntered tells the page whether the submit
    ''' succeeded, and on failure ChildID is kept so the page can restore it.
    ''' </summary>
    <AcceptVerbs(HttpVerbs.Post)>
    <ValidateInput(False)>
    Function SubmitPayment(formData As FormCollection, PPEntryView As Integer) As ActionResult

        SetClientSideValidations()

        Dim childID As String = If(formData("ChildID") Is Nothing, 0, formData("ChildID").Split(",")(0))
        Dim providerID As String = If(formData("ProviderID") Is Nothing, 0, formData("ProviderID").Split(",")(0))
        Dim startDate As String = If(formData("StartDate") Is Nothing, Nothing, formData("StartDate").Split(",")(0))
        Dim stopDate As String = If(formData("StopDate") Is Nothing, Nothing, formData("StopDate").Split(",")(0))
        Dim programID As String = If(formData("ProgramID") Is Nothing, 0, formData("ProgramID").Split(",")(0))
        Dim ary() As String = formData("View").Split(",")
        Dim ChildIDInt As Integer = DefaultIfEmpty(childID, 0)
        ' Uses the same rule as CheckDuplicatePayment: the Provider view takes ProviderID_filter.
        Dim ProviderIDInt As Integer = If(ary(0) = PaymentEntryView.Provider, DefaultIfEmpty(formData("ProviderID_filter"), 0), providerID)

        Dim ProviderAPID As String = DefaultIfEmpty(formData("ProviderAPID"), Nothing)
        Dim ProgramIDInt As Integer = DefaultIfEmpty(programID, 0)
        Dim DivisionID As Integer = DefaultIfEmpty(formData("DivisionID"), 0)
        Dim firstDate As Date = CDate(startDate)
        Dim LastDate As Date = CDate(stopDate)
        Dim controlNumber = formData("ControlNumber")

        ' Notes are saved before the Try block, so they persist even when the submit itself fails.
        If Not formData("FamilySpecialistNotes") Is Nothing Or Not formData("Notes") Is Nothing Then
            _PPRepository.UpdateAttendanceNotes(ChildIDInt, ProviderIDInt, firstDate, LastDate, formData("Notes"), formData("FamilySpecialistNotes"))
        End If

        Try
            'Attempt to submit the ProviderPayment
            Dim isListView As Boolean = ary(0) = PaymentEntryView.List                                                        'Get View setting

            ' The list view submits without a provider AP ID, program or division, passing Nothing
            ' and 0s instead.
            If isListView = True Then
                Dim retVal As Integer = _PPRepository.Submit(ChildIDInt, ProviderIDInt, Nothing, 0, 0, firstDate, LastDate, controlNumber, 0) 'Call ProviderPaymentEntry Submit Method.
            Else
                Dim retVal As Integer = _PPRepository.Submit(ChildIDInt, ProviderIDInt, ProviderAPID, ProgramIDInt, DivisionID, firstDate, LastDate, controlNumber, 0) 'Call ProviderPaymentEntry Submit Method.
            End If

            TempData("RequiredFieldsEntered") = True
            TempData("ControlNumber") = formData("ControlNumber")

            Return RedirectToAction("Index", New With {.PPEntryView = PPEntryView})

        Catch ex As CAREData.ModelValidation.ModelValidationException
            ProcessValidationErrors(ex, _PPRepository)

            TempData("RequiredFieldsEntered") = False
            TempData("ChildID") = childID
            Return RedirectToAction("Index", New With {.PPEntryView = PPEntryView})

        Catch ex As Exception
            ProcessSystemError(ex)
            'JAPT-687
            TempData("RequiredFieldsEntered") = False
            TempData("ChildID") = childID
            Return RedirectToAction("Index", New With {.PPEntryView = PPEntryView})
        End Try


    End Function
#End Region

End Class
End Namespace
