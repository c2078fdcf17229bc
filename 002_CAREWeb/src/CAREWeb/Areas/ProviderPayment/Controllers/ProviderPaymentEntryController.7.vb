' Serves the provider-payment time sheet's AJAX and form endpoints: weekly hour totals, attendance
' checks and clearing, waived delinquent fees, best-interest absence limits, future-payment checks
' and division-column display. Most actions hand their work to _PPRepository or to repositories
' taken from _CAREDataRepository and return JSON that GET requests may read. Creating a waived fee
' bypasses the repositories and calls a stored procedure directly. ValidateAbsence fills the
' shared _AttRepository and ChildAbsenceRepository fields on first use. The nested
' CriteriaValidator applies a caller-built list of validations to posted form data.
Imports Newtonsoft.Json
Imports System.Web.Mvc
Imports CAREData
Imports CAREData.ModelValidation
Imports CAREData.ModelValidation.Validations
Imports System.Data.SqlClient
Imports System.Data.Entity
Imports System.Net.Mail
Imports System.Web
Imports System.Web.HttpServerUtility
Namespace CAREWeb.Areas.ProviderPayment.Controllers
    Partial Public Class ProviderPaymentEntryController
        Inherits SecureController

        ''' <summary>
        ''' Runs a list of ValidationBase rules against one form-data object and reports whether any
        ''' failed.
        ''' </summary>
        Public Class CriteriaValidator
            Inherits ValidatorBase
            Implements ICustomEntityValidator(Of Object)
            Public FormData As Object
            ''' <summary>
            ''' Starts with an empty rule list, so callers must add validations before calling
            ''' Validate or it checks nothing.
            ''' </summary>
            Public Sub New()
                Validations = New List(Of ValidationBase)
            End Sub

            ''' <summary>
            ''' Keeps the form data on the instance, then runs every rule even after one fails.
            ''' IsValid is only ever cleared here, so its starting value comes from ValidatorBase.
            ''' </summary>
            Public Function Validate(ByRef FormData As Object) As Boolean Implements ICustomEntityValidator(Of Object).Validate
                Me.FormData = FormData
                For Each Validation As ValidationBase In Validations
                    If Not Validation.Validate(Me.FormData) Then
                        IsValid = False
                    End If
                Next

                Return IsValid
            End Function
        End Class


        ''' <summary>
        ''' Totals hours across every week the repository returns for the child, provider and date
        ''' range. It also returns the single row for weekNum, so one call fills both the week's
        ''' cells and the grand totals.
        ''' </summary>
        Function TotalWeeklyHours(ByVal childID As Integer?, ByVal providerID As Integer?, ByVal startDate As Date?, ByVal stopDate As Date?, ByVal weekNum As Integer?) As JsonResult


            Dim TotalHours As Decimal = 0.0
            Dim NonEveWeek As Decimal = 0.0
            Dim TotalEveWeek As Decimal = 0.0
            Dim EveWeekPercent As Decimal = 0.0

            Dim totalRegWeek As List(Of TimeSheetEntry_subAttendance_TotalEveningWeekend_Item) = _PPRepository.CalculateWeeklyHours(childID, providerID, startDate, stopDate)
            For Each weeklyHours As TimeSheetEntry_subAttendance_TotalEveningWeekend_Item In totalRegWeek
                TotalEveWeek += weeklyHours.EveningWeekendHours
                ' Regular hours for a week are RegHours minus evening/weekend hours. With weeks
                ' (40, 10) and (30, 0), NonEveWeek is 30 + 30 = 60 and TotalEveWeek is 10.
                NonEveWeek += DefaultIfEmpty(weeklyHours.RegHours, 0) - DefaultIfEmpty(weeklyHours.EveningWeekendHours, 0)
            Next
            ' Works out to the sum of RegHours; in the example 60 + 10 = 70.
            TotalHours = DefaultIfEmpty(NonEveWeek, 0) + DefaultIfEmpty(TotalEveWeek, 0)
            ' Prevents division by zero when no hours exist. The example gives 10 / 70 = 0.142857,
            ' reported as 14.29.
            If TotalHours > 0 And TotalEveWeek > 0 Then
                EveWeekPercent = TotalEveWeek / TotalHours
            End If
            Dim returnRow = totalRegWeek.Where(Function(s) s.WeekNum = weekNum).FirstOrDefault
            ' A requested week with no data gets an all-zero row, so the JSON below never
            ' dereferences Nothing.
            If returnRow Is Nothing Then returnRow = New TimeSheetEntry_subAttendance_TotalEveningWeekend_Item With {.EveningWeekendHours = 0, .RegHours = 0, .EveningWeekendPercent = 0, .WeekNum = weekNum}
            ' Percentages are held as fractions and are scaled by 100 and rounded to two places.
            ' regTotals is derived the same way as each week's regular hours above.
            Return Json(New With {.evenWkndHrs = DefaultIfEmpty(returnRow.EveningWeekendHours, 0), .totals = DefaultIfEmpty(returnRow.RegHours, 0), .regTotals = DefaultIfEmpty(returnRow.RegHours, 0) - DefaultIfEmpty(returnRow.EveningWeekendHours, 0), .evenWkndPercent = Math.Round(DefaultIfEmpty(returnRow.EveningWeekendPercent * 100, 0), 2), .grandTotals = TotalHours, .grandTotalsReg = NonEveWeek, .grandTotalsEveWknd = TotalEveWeek, .grandTotalsEveWkndPercent = DefaultIfEmpty(Math.Round(EveWeekPercent * 100, 2), 0)}, JsonRequestBehavior.AllowGet)


        End Function
        ''' <summary>
        ''' Tells the page whether the repository finds attendance for this child and provider in
        ''' the date range.
        ''' </summary>
        Public Function CheckAttendance(ByVal childID As Integer, ByVal providerID As Integer, ByVal startDate As Date?, ByVal stopDate As Date?) As JsonResult
            Dim result As Boolean = _PPRepository.CheckAttendance(childID, providerID, startDate, stopDate)
            Return Json(New With {.exist = result}, JsonRequestBehavior.AllowGet)
        End Function
        ''' <summary>
        ''' Accepts POST only, because it removes attendance through the repository and returns its
        ''' success flag.
        ''' </summary>
        <AcceptVerbs(HttpVerbs.Post)>
        Public Function ClearAttendance(ByVal ChildID As Integer, ByVal ProviderID As Integer, ByVal StartDate As Date?, ByVal StopDate As Date?) As JsonResult
            Dim result As Boolean = _PPRepository.ClearAttendance(ChildID, ProviderID, StartDate, StopDate)
            Return Json(New With {.result = result}, JsonRequestBehavior.AllowGet)
        End Function
        ''' <summary>
        ''' Puts the two dates in ViewData for the Print view.
        ''' </summary>
        Function PreVoucherReportCriteria(ByVal StartDate As Date?, ByVal StopDate As Date?) As ActionResult
            ViewData("StopDate") = StopDate
            ViewData("StartDate") = StartDate
            Return View("Print")
        End Function

        ''' <summary>
        ''' Builds the create form for a waived delinquent fee and registers a client-side rule that
        ''' requires a payment type.
        ''' </summary>
        <HttpGet()>
        Function WaivedDelinquentFee(ByVal childID As Integer?, ByVal providerID As Integer?, ByVal startDate As Date?, _
                               ByVal stopDate As Date?) As ActionResult
            Validator.Validations.Add(New ValidateNotEmptyListItem("PaymentTypeID", "You must select a payment type."))
            ViewData("ClientSideValidations") = Validator.ClientSideValidations()

            Dim childRepo As ChildRepository = _CAREDataRepository.ChildRepository(0)
            Dim childname As String = Nothing
            Dim child As Child = Nothing
            ' A child or provider that isn't found leaves its name as Nothing instead of failing
            ' the request.
            child = childRepo.Find(childID)
            If Not child Is Nothing Then
                childname = child.FirstName & " " & child.LastName
            End If
            Dim providerRepo As ProviderRepository = _CAREDataRepository.ProviderRepository(0)
            Dim providerName As String = Nothing
            Dim provider As Provider = Nothing
            provider = providerRepo.Find(providerID)
            If Not provider Is Nothing Then
                providerName = provider.Name
            End If
            Dim paymentTypes As List(Of PaymentType) = _CAREDataRepository.PaymentTypes

            ' Preselects the payment type whose code is "WF". If no such type exists,
            ' PaymentTypeID stays Nothing and the required-field rule makes the user choose one.
            Dim paymentType As PaymentType = paymentTypes.Where(Function(ptc) ptc.Code = "WF").FirstOrDefault

            Dim paymentTypeID As Integer? = Nothing
            If Not paymentType Is Nothing Then paymentTypeID = paymentType.ID

            ViewData("ChildID") = childID
            ViewData("ChildName") = childname
            ViewData("ProviderID") = providerID
            ViewData("ProviderName") = providerName
            ViewData("StartDate") = startDate
            ViewData("StopDate") = stopDate
            ViewData("PaymentTypeID") = paymentTypeID
            Return View("WaivedDelinquentFeeCreate")
        End Function

        ''' <summary>
        ''' Passes the posted values unchanged as string parameters to
        ''' sfrmTimeSheetEntry_CreateFeeOffset and returns the procedure's integer result to the
        ''' page.
        ''' </summary>
        <AcceptVerbs(HttpVerbs.Post)> <ValidateInput(False)>
        Function CreateWaivedDelinquentFee(ByVal entryData As FormCollection) As JsonResult
            Dim params As New List(Of SqlParameter)
            params.Add(New SqlParameter("@criChildID", entryData("ChildID")))
            params.Add(New SqlParameter("@criProviderID", entryData("ProviderID")))
            params.Add(New SqlParameter("@criStartDate", entryData("StartDate")))
            params.Add(New SqlParameter("@criStopDate", entryData("StopDate")))
            params.Add(New SqlParameter("@criPaymentTypeID", entryData("PaymentTypeID")))
            Dim result As Integer = (New DatabaseUtilities(_PPRepository.Entities.Connection)).ExecuteProcedure("sfrmTimeSheetEntry_CreateFeeOffset", params.ToArray)
            Return Json(New With {.result = result})
        End Function

        ''' <summary>
        ''' Edits an existing fee record. It returns result 0 when the record can't be loaded,
        ''' otherwise the record's ID.
        ''' </summary>
        <AcceptVerbs(HttpVerbs.Post)> <ValidateInput(False)>
        Function UpdateWaivedDelinquentFee(ByVal id As Integer, ByVal entryData As FormCollection) As JsonResult
            Dim repository As New ProviderPaymentWaivedDelinquentFeeRepository(_CAREDataRepository.Entities, User.Identity.Name)
            Dim ppwdf As ProviderPaymentWaivedDelinquentFee
            Try
                ppwdf = repository.Find(id)
            Catch ex As Exception
                ppwdf = New ProviderPaymentWaivedDelinquentFee
                Return Json(New With {.result = 0})
            End Try
            ' Strips "$" and rounds to two places away from zero, so "$12.345" becomes "12.35". A
            ' value that isn't numeric after stripping makes CDec throw.
            entryData("Amount") = CStr(Math.Round((CDec(entryData("Amount").Replace("$", ""))), 2, MidpointRounding.AwayFromZero))
            ' Only these four properties are bound from the form; every other field of the record
            ' keeps its stored value.
            If TryUpdateModel(ppwdf, New String() {"CareTimeID", "RateTypeID", "Amount", "WaivedDelinquentFee"}, entryData.ToValueProvider) Then
                Try
                    repository.Update(ppwdf)
                Catch ex As Exception
                    ' On a failed save the loaded record is replaced with a new one, so the ID
                    ' returned below comes from that new object, not the saved record.
                    ppwdf = New ProviderPaymentWaivedDelinquentFee
                End Try
                Try
                    ViewData("Mode") = "Edit"
                Catch ex As Exception
                    ViewData("Errors") = ex.Message
                End Try
            End If
            ' When binding fails, nothing is saved but the loaded record's ID is still returned.
            Return Json(New With {.result = ppwdf.ID})
        End Function

        ''' <summary>
        ''' Any failure during lookup or delete is caught and reported as result False.
        ''' </summary>
        <AcceptVerbs(HttpVerbs.Post)>
        Function DeleteWaivedDelinquentFee(ByVal id As Integer) As JsonResult
            Try
                Dim repository As New ProviderPaymentWaivedDelinquentFeeRepository(_CAREDataRepository.Entities, User.Identity.Name)
                Dim ppWaivedDelinquentFee As ProviderPaymentWaivedDelinquentFee = repository.Find(id)
                repository.Delete(ppWaivedDelinquentFee)
                Return Json(New With {.result = True})
            Catch ex As Exception
                ViewData("Errors") = ex.Message
                Return Json(New With {.result = False})
            End Try
        End Function

        ''' <summary>
        ''' Checks whether adding this absence would push the child's best-interest ("BI") absences
        ''' past the system maximum.
        ''' </summary>
        Function ValidateAbsence(ByVal ChildID As Integer, ByVal ProviderID As Integer, ByVal StartDate As Date?, ByVal StopDate As Date?, ByVal AbsenceTypeID As Integer, ByVal AbsenceDate As Date?) As JsonResult
            ' Fills the shared repository fields only when they are empty, so later calls reuse
            ' them.
            If _AttRepository Is Nothing Then _AttRepository = _CAREDataRepository.AttendanceEntryRepository
            If ChildAbsenceRepository Is Nothing Then ChildAbsenceRepository = _CAREDataRepository.ChildAbsenceRepository(0)
            Dim MaxBI As Integer = ChildAbsenceRepository.MaxBestInterestSysOpt
            Dim valid As Integer
            Dim BestInterestCount As Integer = 0
            Dim SegmentAbsence = (From e In _CAREDataRepository.Entities.AbsenceTypes
                          Where e.ID = AbsenceTypeID).FirstOrDefault
            ' An unknown absence type yields 0 instead of a code, so it never counts as BI.
            Dim code = If(SegmentAbsence IsNot Nothing, SegmentAbsence.Code.Trim, 0)

            Dim LimitBI As Byte = _AttRepository.LimitBestInterestOption
            Dim BILCount As List(Of String) = _AttRepository.ValidateBestInterest(ChildID, AbsenceTypeID, AbsenceDate, 1)
            BestInterestCount = If(code = "BI", 1, 0)
            If BILCount IsNot Nothing Then
                ' The third entry of the list from ValidateBestInterest is added as a count.
                ' Example: MaxBI 5, a new BI absence (1), an entry of "2" and 3 stored BI absences
                ' give 6, so isValid is 0.
                BestInterestCount += CDbl(BILCount(2))
            End If

            ' add existing absence days
            Dim existBI As List(Of ChildAbsence) = ChildAbsenceRepository.List(ChildID, StartDate, StopDate).Where(Function(e) e.AbsenceType.Code = "BI").ToList
            BestInterestCount = BestInterestCount + existBI.Count
            ' Reaching MaxBI exactly is still valid; only exceeding it gives 0.
            valid = If(BestInterestCount > MaxBI, 0, 1)


            Return Json(New With {.isValid = valid, .prev = BestInterestCount, .maxBestInterest = MaxBI, .limitBIDays = LimitBI}, JsonRequestBehavior.AllowGet)
        End Function

        ''' <summary>
        ''' Reports three things for the date range: the repository's future-payment result, whether
        ''' the stop date is after today, and the prior-month submission flag.
        ''' </summary>
        Function ValidateFuturePayment(ByVal childID As Integer?, ByVal providerID As Integer?, ByVal startDate As Date, ByVal stopDate As Date) As JsonResult
            ' A missing child or provider ID is sent to the repository as 0.
            Dim result As Integer = _PPRepository.ValidateFuturePayment(DefaultIfEmpty(childID, 0),
                                                                        DefaultIfEmpty(providerID, 0),
                                                                        startDate, stopDate)

            Dim isEndDateFuture As Boolean = stopDate > Date.Today
            Dim isPriorMonthSubmissionMissing As Boolean = _PPRepository.ValidateSubmissionOfPriorMonthPayment(DefaultIfEmpty(childID, 0),
                                                                        DefaultIfEmpty(providerID, 0),
                                                                        startDate, stopDate)

            Return Json(New With {.result = result, .isFuture = isEndDateFuture, .allowSubmitIfPrevMonth = isPriorMonthSubmissionMissing}, JsonRequestBehavior.AllowGet)
        End Function

        ''' <summary>
        ''' Used to determine if we should display the "Division" Column on the ProviderPaymentEntry time sheet.
        ''' </summary>
        ''' <returns>Returns a boolean value indicating if one of the child's schedules contains one or 
        ''' more schedule details that contain a value for "Division".</returns>
        Function ValidateDivision(ByVal childID As Integer?) As JsonResult
            ' Shows the column by default when no child is given; only a known child can hide it.
            Dim showDivisionColumn As Boolean = True
            If childID.HasValue Then
                showDivisionColumn = _PPRepository.ValidateDivision(childID)
            End If
            Return Json(New With {.isValid = showDivisionColumn}, JsonRequestBehavior.AllowGet)
        End Function

    End Class
End Namespace
