' Controller actions for single provider payment detail entries. UpdateDetail normalizes the
' posted rate, units and total, binds a fixed set of fields, links the related program, schedule,
' schedule detail, payment type, rate type and care time by ID, saves through _PPRepository and
' answers with JSON. DeleteDetail removes an entry by ID. NewDetail creates an entry for the given
' child, provider and dates, registers the form's validation rules on the inherited Validator,
' fills ViewData with the dropdown lists and renders the "_DetailNew" view.
#Region "Imports"

Imports System.Web.Mvc
Imports CAREWeb.CAREWeb.Areas.ProviderPayment.Models
Imports CAREWeb.CAREWeb.Areas.ProviderPayment.Services
Imports CAREWeb.CAREWeb.Areas.ProviderPayment.Services.Exporting
Imports CAREWeb.CAREWeb.Areas.ProviderPayment.Services.Importing
Imports CAREData
Imports CAREData.ModelValidation
Imports CAREData.ModelValidation.Validations

#End Region

Namespace CAREWeb.Areas.ProviderPayment.Controllers

  Partial Public Class ProviderPaymentEntryController
    Inherits SecureController

#Region "Global Members"

#End Region

#Region "Payment Detail Functions"

    ''' <summary>
    ''' ValidateInput(False) lets posted fields such as the notes contain markup-like text. The JSON
    ''' result is the saved entry's ID, or 0 on failure.
    ''' </summary>
    <AcceptVerbs(HttpVerbs.Post)>
    <ValidateInput(False)>
    Public Function UpdateDetail(id As Integer, entryData As FormCollection) As JsonResult

      Dim entry As ProviderPaymentEntry
      ' If the lookup throws, the method returns result 0 at once and nothing is bound.
      Try
        entry = _PPRepository.Find(id)
      Catch ex As Exception
        entry = New ProviderPaymentEntry
        Return Json(New With {.result = 0})
      End Try

      ' "$" is stripped before converting, and the clean number is written back so model binding
      ' sees plain digits. For example, "$12.50" becomes 12.50.
      Dim rate As Decimal = DefaultIfEmpty(entryData("Rate").Replace("$", ""), 0D)
      entryData("Rate") = CType(rate, String)

      Dim units As Decimal = DefaultIfEmpty(entryData("Units"), 0D)
      ' The total is recalculated only when the rate or units differ from the stored values, so a
      ' hand-typed total survives when neither changed. Both sides of Or are always evaluated.
      If rate <> DefaultIfEmpty(entry.Rate, 0D) Or
        units <> DefaultIfEmpty(entry.Units, 0D) Then
        ' Uses the unrounded units. For example, rate 12.5 and units 3.333 give 41.6625, which
        ' rounds to 41.66.
        Dim total As Decimal = Math.Round(rate * units, 2, MidpointRounding.AwayFromZero)
        entryData("Total") = total.ToString
      End If

      ' Rounding happens after the total is computed. For example, 3.335 becomes 3.34 away from
      ' zero.
      units = Math.Round(units, 2, MidpointRounding.AwayFromZero)
      entryData("Units") = units.ToString

      ' Re-reads the total, which is either the recalculated value or the posted one, and strips
      ' "$" the same way as the rate.
      Dim total2 As Decimal = DefaultIfEmpty(entryData("Total").Replace("$", ""), 0D)
      entryData("Total") = CType(total2, String)


      ' Only these scalar fields are bound from the rewritten form values. Related objects are set
      ' by hand below. If binding fails, nothing is saved and the current ID is returned.
      If TryUpdateModel(entry,
                      {"StartDate", "StopDate", "Evening", "Weekend", "Breakfast", "Lunch", "Snack", "Dinner", "Rate", "Units", "Total", "Notes", "FamilySpecialistNotes"},
                      entryData.ToValueProvider()) Then

        Try
          Dim findID As String

          ' For each ID that is present, .First takes the matching item, and a missing match
          ' throws into the catch below. When its ID is absent, Program, PaymentType, RateType and
          ' CareTime keep their current value, while Schedule and ScheduleDetail are cleared.
          findID = entryData("ProgramID")
          If findID <> Nothing Then
            entry.Program = _PPRepository.Programs.Where(Function(i) i.ID = findID).First
          End If
          findID = entryData("ScheduleID")
          If findID <> Nothing Then
            ' The candidate schedules are filtered by the posted child, provider and date strings,
            ' not by the entry's stored values.
            entry.Schedule = _PPRepository.Schedules(entryData("ChildID"), entryData("ProviderID"), entryData("StartDate"), entryData("StopDate")).Where(Function(i) i.ID = findID).First
          Else
            entry.Schedule = Nothing
          End If
          findID = entryData("ScheduleDetailID")
          If findID <> Nothing Then
            ' Details are looked up under the posted ScheduleID.
            entry.ScheduleDetail = _PPRepository.ScheduleDetails(entryData("ScheduleID")).Where(Function(i) i.ID = findID).First
          Else
            entry.ScheduleDetail = Nothing
          End If
          findID = entryData("PaymentTypeID")
          If findID <> Nothing Then
            entry.PaymentType = _PPRepository.PaymentTypes.Where(Function(i) i.ID = findID).First
          End If
          findID = entryData("RateTypeID")
          If findID <> Nothing Then
            entry.RateType = _PPRepository.RateTypes.Where(Function(i) i.ID = findID).First
          End If
          findID = entryData("CareTimeID")
          If findID <> Nothing Then
            entry.CareTime = _PPRepository.CareTimes.Where(Function(i) i.ID = findID).First
          End If

          ' Saves only after every relation has been resolved, so a failed lookup leaves the
          ' stored entry unchanged.
          _PPRepository.Update(entry)
        Catch ex As Exception
          ' Any lookup or save failure ends here, and the response then carries a result of 0
          ' with a message instead of the requested ID.
          entry = New ProviderPaymentEntry
          Return Json(New With {.result = 0, .message = "The entry could not be updated."})
        End Try


        ' Failures here only set ViewData("Errors"). The JSON result still carries the saved ID.
        Try
          ViewData("Programs") = ChildPrograms(True, entry.ChildID, entry.StartDate, entry.StopDate).Data.programs

          ViewData("Schedules") = _PPRepository.Schedules(entry.ChildID, entry.ProviderID, entry.StartDate, entry.StopDate).OrderBy(Function(i) i.ID)
          ViewData("ScheduleDetails") = _PPRepository.ScheduleDetails(entry.ScheduleID).OrderBy(Function(i) i.ID)
          ViewData("PaymentTypes") = _PPRepository.PaymentTypes.OrderBy(Function(i) i.Name)
          ViewData("RateTypes") = _PPRepository.RateTypes.OrderBy(Function(i) i.Name)
          ViewData("CareTimes") = _PPRepository.CareTimes.OrderBy(Function(i) i.Name)
          ViewData("DuplicateOpt") = entryData("DuplicateOpt")
          ViewData("AllowDuplicate") = entryData("AllowDuplicate")
          ViewData("Mode") = "Edit"
          ' The percent depends on the schedule and payment type just saved.
          ViewData("EveningWeekendPercent") = _PPRepository.EveningWeekendPercent(entry.ScheduleID, entry.PaymentTypeID)
        Catch ex As Exception
          ViewData("Errors") = ex.Message
        End Try

      End If


      ' A result of 0 with no message means the entry was not found. When binding fails, the entry's ID is
      ' returned without any update.
      Return Json(New With {.result = entry.ID})
    End Function

    ''' <summary>
    ''' Has no try block, so an exception from Find or Delete propagates to the caller instead of
    ''' producing a JSON result.
    ''' </summary>
    <AcceptVerbs(HttpVerbs.Post)>
    Public Function DeleteDetail(id As Integer) As JsonResult

      Dim entry As ProviderPaymentEntry = _PPRepository.Find(id)
      _PPRepository.Delete(entry)
      Return Json(New With {.result = True})
    End Function
#End Region

#Region "New Detail Functions"

    ''' <summary>
    ''' PymntView = 2 adds the provider and child picker checks. A Nothing value compares as
    ''' Nothing, which If treats as False, so those checks are skipped.
    ''' </summary>
    <AcceptVerbs(HttpVerbs.Get)>
    Public Function NewDetail(childID As Nullable(Of Integer),
                            providerID As Nullable(Of Integer),
                            startDate As Nullable(Of DateTime),
                            stopDate As Nullable(Of DateTime),
                            PymntView As Nullable(Of Integer)) As ActionResult
      Dim payEntry As ProviderPaymentEntry = _PPRepository.[New](childID, providerID, startDate, stopDate)
      ' Custom property rules are tied to the form name "ProviderPaymentEditForm".
      _PPRepository.CustomPropertiesValidations = New CustomPropertiesValidator(_PPRepository.CAREDataRepository, "ProviderPaymentEditForm", "")

      ' Rules must be added before ClientSideValidations is read into ViewData below, or they will
      ' not reach the page.
      SetClientSideValidations()
      Validator.Validations.Add(New ValidateDate("StartDate", "A valid start date is required."))
      Validator.Validations.Add(New ValidateDate("StopDate", "A valid stop date is required."))
      Validator.Validations.Add(New ValidateDateRange("StartDate", "StopDate", "The stop date must be on or after the start date."))
      Validator.Validations.Add(New ValidateCurrency("Total", "A valid start date is required."))
      Validator.Validations.Add(New ValidateCurrency("Rate", "A valid start date is required."))
      Validator.Validations.Add(New ValidateNumericDecimal("Units", "Units require a numeric or decimal value."))
      Validator.Validations.Add(New ValidateNotEmpty("StartDate", "You must enter a start date."))
      Validator.Validations.Add(New ValidateNotEmpty("StopDate", "You must enter a stop date."))

      If PymntView = 2 Then
        Validator.Validations.Add(New ValidateNotEmpty("PvName_detail", "You must select a Provider."))
        Validator.Validations.Add(New ValidateNotEmpty("ChildName_detail", "You must select a Child."))
      End If

      Validator.Validations.Add(New ValidateNotEmpty("ProgramID", "You must select a program."))
      Validator.Validations.Add(New ValidateNotEmpty("PaymentTypeID", "You must select a Payment Type."))
      Validator.Validations.Add(New ValidateNotEmpty("RateTypeID", "You must select a Rate Type."))
      Validator.Validations.Add(New ValidateNotEmpty("CareTimeID", "You must select a Care Time."))
      Validator.Validations.Add(New ValidateNotEmpty("Units", "You must enter Units."))
      Validator.Validations.Add(New ValidateNotEmpty("Rate", "You must enter a Rate."))

      Validator.Validations.Add(New ValidateDate("StartDate", "A valid start date is required."))
      Validator.Validations.Add(New ValidateDate("StopDate", "A valid stop date is required."))
      Validator.Validations.Add(New ValidateDateRange("StartDate", "StopDate", "The stop date must be on or after the start date."))
      ViewData("ClientSideValidations") = Validator.ClientSideValidations

      SetClientSideValidations()
      Try
        ' Programs come from the method arguments, while the schedule lists below use the values
        ' on payEntry.
        ViewData("Programs") = ChildPrograms(True, childID, startDate, stopDate).Data.programs
        Dim sched = _PPRepository.Schedules(payEntry.ChildID, payEntry.ProviderID, payEntry.StartDate, payEntry.StopDate).OrderBy(Function(i) i.ID)
        ' The label has the form "ID:<id>  Dates:<start>-<stop>". The "12:00:00 AM" text is
        ' removed so whole-day dates show without a time. This works only when the culture's date
        ' format produces that exact text.
        Dim displaySchedules = (From i In sched
                                Select New SelectListItem With {.Value = i.ID, .Text = "ID:" & i.ID.ToString & "  Dates:" & i.StartDate.ToString.Replace("12:00:00 AM", "") & "-" & i.StopDate.ToString.Replace("12:00:00 AM", "")})

        ' Built from the same schedules, with the schedule ID as value and its provider payment
        ' notes as text.
        Dim displayschedDetail = (From i In sched
                                  Select New SelectListItem With {.Value = i.ID, .Text = i.ProviderPaymentNotes})



        ' The detail label lists the ID, payment type, rate type, start and stop time, hours,
        ' full-time rate and part-time rate, separated by "|", with rates shown to two decimals.
        ' These queries are deferred, so the labels are built when the view enumerates them.
        Dim sd = _PPRepository.ScheduleDetails(payEntry.ScheduleID).OrderBy(Function(i) i.ID)

        '' DisplayDetails
        Dim displayDetail = (From i In sd
                             Select New SelectListItem With {.Value = i.ID,
                                                      .Text = "ID: " + i.ID.ToString + "|" + IIf(i.PaymentType.Name.ToString IsNot Nothing, i.PaymentType.Name.ToString + "|", "") + IIf(i.RateType.Name IsNot Nothing, i.RateType.Name + "|", "") + String.Format("{0:t}", i.StartTime.ToString) + "-" + String.Format("{0:t}", i.StopTime.ToString) + "|" + i.Hours.ToString + "|" + If(i.FullTimeRate Is Nothing, "", String.Format("{0:N2}", Double.Parse(i.FullTimeRate))) + "|" + If(Convert.ToBoolean(i.PartTimeRate), String.Format("{0:N2}", Double.Parse(i.PartTimeRate)), "")})


        ViewData("Schedules_Display") = displaySchedules
        ViewData("ppNotes_Display") = displayschedDetail
        ViewData("ScheduleDetails_Display") = displayDetail

        ' A Nothing rights object allows both editing and viewing of the evening/weekend fields.
        Dim EveningWeekendRights = _PPRepository.EveningWeekendRights

        ViewData("SchedIsVariable") = _PPRepository.HasVariableSched(payEntry.ChildID, payEntry.ProviderID, payEntry.StartDate, payEntry.StopDate)

        ViewData("AllowEdit_EveningWeekend") = If(EveningWeekendRights Is Nothing, True, EveningWeekendRights.CanEdit)
        ViewData("AllowView_EveningWeekend") = If(EveningWeekendRights Is Nothing, True, EveningWeekendRights.CanView)

        ' Passes Nothing as the schedule ID, unlike the filtered list above.
        ViewData("ScheduleDetails") = _PPRepository.ScheduleDetails(Nothing).OrderBy(Function(i) i.ID)
        ViewData("PaymentTypes") = _PPRepository.PaymentTypes.OrderBy(Function(i) i.Name)
        ViewData("RateTypes") = _PPRepository.RateTypes.OrderBy(Function(i) i.Name)
        ViewData("CareTimes") = _PPRepository.CareTimes.OrderBy(Function(i) i.Name)
        ' The duplicate option comes from the repository here, whereas UpdateDetail echoes the
        ' posted value.
        ViewData("DuplicateOpt") = _PPRepository.DuplicatePaymentOpt
        ViewData("Mode") = "Add"
        ViewData("View") = PymntView
      Catch ex As Exception
        ViewData("Errors") = ex.Message
      End Try
      ' The view renders even when a lookup failed, with the message available in
      ' ViewData("Errors").
      Return View("_DetailNew", payEntry)
    End Function

#End Region

  End Class

End Namespace
