' Serves the attendance rows of a provider payment timesheet for one child, provider and date
' range. It offers forms to add, edit and show a single row, JSON endpoints that create a row or
' change its rates, and partial views that redraw the detail grid after a bulk rate change or a
' delete. Every action that renders an add, edit or grid view fills ViewData with classroom,
' absence type, program and rate type lists, plus the child, provider and dates, so those values
' can be posted back. Reads and writes go through _PPRepository, while _AttRepository is taken
' from _CAREDataRepository only while it is still Nothing.
Imports System.Web.Mvc
Imports CAREData
Imports CAREData.ModelValidation
Imports System.Data.SqlClient
Imports System.Data.Entity.Core.EntityClient
Imports System.Data.Entity
Imports CAREData.ModelValidation.Validations
Imports System.Net.Mail

Namespace CAREWeb.Areas.ProviderPayment.Controllers
    Partial Public Class ProviderPaymentEntryController
        Inherits SecureController

        ' The CAREDataRepository helps associate data elements from different tables
        ' The Provider Payment Repository contains most of the functionality for the Provider Payment entry and process functions
        ' The Attendance Entry Repository contains some of the classroom information and pay rates
        ' Validator is an object we use to validate information prior to submitting it to the database

        Function AddAttendance(ByVal childID As Integer?, ByVal providerID As Integer, ByVal startDate As String, ByVal stopdate As String, ByVal AttendanceDate As Date?) As ActionResult

            ' Populate the validations that we need to apply
            Validator.Validations.Add(New ValidateNotEmptyListItem("ClassroomID", "You must select a classroom."))
            ' Renders the blank Att_Add form. The five rules are added to Validator before
            ' ClientSideValidations is copied into ViewData for the view.
            Validator.Validations.Add(New ValidateNumeric("Hours", "You must enter a numeric value for the actual hours field."))
            Validator.Validations.Add(New ValidateNumeric("FullTimeRate", "You must enter a numeric value for full time rate field."))
            Validator.Validations.Add(New ValidateNumeric("PartTimeRate", "You must enter a numeric value for part time rate field."))
            Validator.Validations.Add(New ValidateDate("AttendanceDate", "A valid date is required for the attendance date."))
            ViewData("ClientSideValidations") = Validator.ClientSideValidations

            ' Repositories
            If _AttRepository Is Nothing Then _AttRepository = _CAREDataRepository.AttendanceEntryRepository

            'Classroom List
            Dim classrooms As New List(Of Classroom)
            ' The nameless first classroom gives the drop-down an empty choice, and the provider's
            ' classrooms follow it in the order the repository returns them.
            classrooms.Add(New Classroom() With {.Name = ""})
            classrooms.AddRange(_AttRepository.Classrooms(providerID))
            ViewData("Classrooms") = classrooms
            'AbsentTypes List
            Dim absenceTypes = New List(Of AbsenceType)
            ' A local 'Not Absent' entry with ID 0 is placed first. UpdateAttendance and
            ' CreateAttendance pass AbsenceTypeID through DefaultIfEmpty with 0, so a row posted
            ' without an absence type lines up with this entry.
            absenceTypes.Add(New AbsenceType() With {.ID = 0, .Name = "Not Absent", .Excused = True})
            absenceTypes.AddRange(_AttRepository.AbsenceTypes)
            ViewData("AbsenceTypes") = absenceTypes
            ' Programs are limited to what ChildPrograms returns for this child and range.
            ' UpdateAttendanceRate_Bulk and DeleteAttendance instead list every program from
            ' _AttRepository.
            ViewData("Programs") = ChildPrograms(True, childID, startDate, stopdate).Data.programs
            ViewData("RateTypes") = _PPRepository.RateTypes().OrderBy(Function(n) n.Name)
            ViewData("ChildID") = childID
            ViewData("ProviderID") = providerID
            ViewData("StartDate") = startDate
            ViewData("StopDate") = stopDate
            Return View("Att_Add", New TimeSheetEntry_subAttendance_Item() With {.AttendanceDate = AttendanceDate})

        End Function

        ''' <summary>
        ''' Loads an existing row into Att_Edit with the same rules and lists as AddAttendance. The
        ''' row is picked from AttendanceListing for the child, provider and range by matching both
        ''' AttendanceID and AttendanceHistoryDetailID.
        ''' </summary>
        Function EditAttendance(ByVal AttendanceID As Integer?, ByVal AttendanceHistoryDetailID As Integer?, ByVal childID As Integer?, ByVal providerID As Integer, ByVal startDate As String, ByVal stopdate As String) As ActionResult
            ' Populate the validations that we need to apply
            Validator.Validations.Add(New ValidateNotEmptyListItem("ClassroomID", "You must select a classroom."))
            Validator.Validations.Add(New ValidateNumeric("Hours", "You must enter a numeric value for the actual hours field."))
            Validator.Validations.Add(New ValidateNumeric("FullTimeRate", "You must enter a numeric value for full time rate field."))
            Validator.Validations.Add(New ValidateNumeric("PartTimeRate", "You must enter a numeric value for part time rate field."))
            Validator.Validations.Add(New ValidateDate("AttendanceDate", "A valid date is required for the attendance date."))
            ViewData("ClientSideValidations") = Validator.ClientSideValidations

            ' Repositories
            If _AttRepository Is Nothing Then _AttRepository = _CAREDataRepository.AttendanceEntryRepository
            ' Create a list from the supplied data

            Dim ts = _PPRepository.AttendanceListing(childID, providerID, startDate, stopdate).Find(Function(x) x.AttendanceID = AttendanceID AndAlso x.AttendanceHistoryDetailID = AttendanceHistoryDetailID)
            'Classroom List
            Dim classrooms As New List(Of Classroom)
            classrooms.Add(New Classroom() With {.ID = 0, .Name = ""})
            classrooms.AddRange(_AttRepository.Classrooms(providerID))
            ViewData("Classrooms") = classrooms
            'AbsentTypes List
            Dim absenceTypes = New List(Of AbsenceType)
            absenceTypes.Add(New AbsenceType() With {.ID = 0, .Name = "Not Absent", .Excused = True})
            absenceTypes.AddRange(_AttRepository.AbsenceTypes)
            ViewData("AbsenceTypes") = absenceTypes
            ViewData("Programs") = ChildPrograms(True, childID, startDate, stopdate).Data.programs
            ViewData("RateTypes") = _PPRepository.RateTypes().OrderBy(Function(n) n.Name)
            ViewData("ChildID") = childID
            ViewData("ProviderID") = providerID
            ViewData("StartDate") = startDate
            ViewData("StopDate") = stopDate

            ' If no listed row matches both IDs, Find yields Nothing and the edit view receives no
            ' model.
            Return View("Att_Edit", ts)

        End Function

        ''' <summary>
        ''' Shows one row read-only. Unlike EditAttendance, it matches on AttendanceHistoryDetailID
        ''' alone and loads no lists or validations.
        ''' </summary>
        Function ShowAttendance(ByVal id As Integer, ByVal childID As Integer, ByVal providerID As Integer, ByVal startDate As String, ByVal stopdate As String) As ActionResult
            ' Create a list from the supplied data
            Dim ts As TimeSheetEntry_subAttendance_Item = _PPRepository.AttendanceListing(childID, providerID, startDate, stopdate).Find(Function(x) x.AttendanceHistoryDetailID = id)
            ViewData("ChildID") = childID
            ViewData("ProviderID") = providerID
            ViewData("StartDate") = startDate
            ViewData("StopDate") = stopDate
            Return View("Att_Show", ts)
        End Function

        ''' <summary>
        ''' Partial view of the other-rate schedules active for the child and provider in the range.
        ''' Both IDs are nullable, but .Value throws InvalidOperationException when either is
        ''' missing. attendanceHistoryID and weekNum play no part in the query and only reach the
        ''' view through ViewData.
        ''' </summary>
        Function AttendanceOtherRates(ByVal childID As Integer?, ByVal providerID As Integer?, ByVal startDate As String, ByVal stopDate As String, ByVal attendanceHistoryID As Integer?, ByVal weekNum As Integer?) As ActionResult
            ' The schedule repository is created with argument 0 only while the field is still
            ' Nothing.
            If ScheduleOtherRatesRepository Is Nothing Then ScheduleOtherRatesRepository = _CAREDataRepository.ScheduleOtherRateRepository(0)
            Dim otherRates As New List(Of ScheduleOtherRatesItem)
            otherRates = ScheduleOtherRatesRepository.ActiveSchedules_OtherRates(childID.Value, providerID.Value, startDate, stopDate)
            ViewData("AttendanceHistoryID") = attendanceHistoryID
            ViewData("WeekNum") = weekNum
            ViewData("ChildID") = childID
            ViewData("ProviderID") = providerID
            ViewData("startDate") = startDate
            ViewData("stopDate") = stopDate
            Return View("_Att_OtherRates", otherRates)
        End Function


        ''' <summary>
        ''' Saves a row posted from Att_Edit. ValidateInput(False) turns off ASP.NET request
        ''' validation, so posted values containing markup reach the action. The lists and ViewData
        ''' are filled before the Try, so the success view and both error views have them.
        ''' </summary>
        <ValidateInput(False)>
        Function UpdateAttendance(ByVal entryData As System.Web.Mvc.FormCollection) As ActionResult
            ' Repositories
            If _AttRepository Is Nothing Then _AttRepository = _CAREDataRepository.AttendanceEntryRepository

            Dim childID As String = entryData("ChildID")
            Dim providerID As String = entryData("ProviderID")
            ' CDate runs outside the Try, so a start or stop date it cannot convert raises an
            ' exception out of the action instead of returning Att_Edit.
            Dim startDate = CDate(entryData("StartDate"))
            Dim stopdate = CDate(entryData("StopDate"))
            'ClassroomList List
            Dim classrooms As New List(Of Classroom)
            classrooms.Add(New Classroom() With {.ID = 0, .Name = ""})
            classrooms.AddRange(_AttRepository.Classrooms(CInt(providerID)))
            ViewData("Classrooms") = classrooms
            'AbsentTypes List
            Dim absenceTypes = New List(Of AbsenceType)
            absenceTypes.Add(New AbsenceType() With {.ID = 0, .Name = "Not Absent", .Excused = True})
            absenceTypes.AddRange(_AttRepository.AbsenceTypes)
            ViewData("AbsenceTypes") = absenceTypes
            ViewData("Programs") = ChildPrograms(True, childID, startDate, stopdate).Data.programs
            ViewData("RateTypes") = _PPRepository.RateTypes().OrderBy(Function(n) n.Name)
            ViewData("ChildID") = childID
            ViewData("ProviderID") = providerID
            ViewData("StartDate") = startDate
            ViewData("StopDate") = stopdate
            ' The row comes from FindFromTmpAttendance using the form's AttendanceID and
            ' AttendanceDetailID. If that returns Nothing, the Try body is skipped and the action
            ' ends in HttpNotFound.
            Dim entry As TimeSheetEntry_subAttendance_Item = _PPRepository.FindFromTmpAttendance(entryData("AttendanceID"), entryData("AttendanceDetailID"))
            Dim ts As TimeSheetEntry_subAttendance_Item
            Try
                ' Generate the attendance entries
                If entry IsNot Nothing Then
                    ' Only the twelve listed properties are bound from the form, so fields such as
                    ' AttendanceID keep the values loaded from the repository. UpdateModel throws
                    ' if binding fails, and that lands in the general Catch below.
                    UpdateModel(entry, New String() {"AttendanceDate", "ScheduleDetailID", "ProgramID", "TimeIn", "TimeOut", "Hours", "RateTypeID", "PartTimeRate", "FullTimeRate", "Pay", "AbsenceTypeID", "ClassroomID"}, entryData.ToValueProvider)
                    entry.ScheduleDetailMatch = GetCheckboxValue(entryData("ScheduleDetailMatch"))
                    entry.AbsenceTypeID = DefaultIfEmpty(entry.AbsenceTypeID, 0)
                    ' The row is read back by the same IDs after the update, so Att_Show displays
                    ' what the repository stored rather than the posted form.
                    _PPRepository.UpdateAttendance(entry, childID, providerID, startDate, stopdate)
                    ts = _PPRepository.FindFromTmpAttendance(entry.AttendanceID, entryData("AttendanceDetailID"))
                    ViewData("ChildID") = childID
                    ViewData("ProviderID") = providerID
                    ViewData("StartDate") = startDate
                    ViewData("StopDate") = stopdate
                    Return View("Att_Show", ts)
                End If
            Catch ex As CAREData.ModelValidation.ModelValidationException
                ' A ModelValidationException message goes to DisplayNotice, and any other
                ' exception's message goes into ViewData("Error"). In both cases Att_Edit is shown
                ' again with the entry as far as it was bound.
                DisplayNotice(ex.Message)
                Return View("Att_Edit", entry)
            Catch ex As Exception
                ViewData("Error") = ex.Message
                Return View("Att_Edit", entry)
            End Try
            'If you reached this point, the atteandance entries have not been generated
            Return HttpNotFound("The attendance entry could not be found.")
        End Function

        ''' <summary>
        ''' Creates a row from a posted form and answers in JSON. The entry starts with only
        ''' AttendanceID from the form, and the same twelve fields as in UpdateAttendance are bound
        ''' onto it. The repository returns the new detail ID, which is sent back as detailID.
        ''' </summary>
        <ValidateInput(False)>
        Function CreateAttendance(ByVal entryData As System.Web.Mvc.FormCollection) As JsonResult
            ' Repositories
            If _AttRepository Is Nothing Then _AttRepository = _CAREDataRepository.AttendanceEntryRepository

            Dim childID As String = entryData("ChildID")
            Dim providerID As String = entryData("ProviderID")
            Dim startDate = CDate(entryData("StartDate"))
            Dim stopdate = CDate(entryData("StopDate"))

            Dim entry As New TimeSheetEntry_subAttendance_Item() With {.AttendanceID = entryData("AttendanceID")}
            Dim ts As TimeSheetEntry_subAttendance_Item
            Try
                ' Generate the attendance entries
                If entry IsNot Nothing Then
                    UpdateModel(entry, New String() {"AttendanceDate", "ScheduleDetailID", "ProgramID", "TimeIn", "TimeOut", "Hours", "RateTypeID", "PartTimeRate", "FullTimeRate", "Pay", "AbsenceTypeID", "ClassroomID"}, entryData.ToValueProvider)
                    entry.ScheduleDetailMatch = GetCheckboxValue(entryData("ScheduleDetailMatch"))
                    entry.AbsenceTypeID = DefaultIfEmpty(entry.AbsenceTypeID, 0)
                    Dim nweAttendanceDetailID As Integer = _PPRepository.CreateAttendance(entry, entryData("ChildID"), entryData("ProviderID"))
                    ts = _PPRepository.FindFromTmpAttendance(entry.AttendanceID, nweAttendanceDetailID)
                    Return Json(New With {.detailID = nweAttendanceDetailID})
                End If
            Catch ex As CAREData.ModelValidation.ModelValidationException
                ' A ModelValidationException returns the posted AttendanceDetailID with no error
                ' field. Any other exception also adds its message as error, so the two cases
                ' differ only by that field.
                DisplayNotice(ex.Message)
                Return Json(New With {.detailID = entryData("AttendanceDetailID")})
            Catch ex As Exception
                ViewData("Error") = ex.Message
                Return Json(New With {.detailID = entryData("AttendanceDetailID"), .[error] = ex.Message})
            End Try
            'If you reached this point, the atteandance entries have not been generated
        End Function

        ''' <summary>
        ''' Changes the rates of one attendance history row and returns the repository's result with
        ''' an error string. AllowGet lets the JSON go back to GET requests. On a
        ''' ModelValidationException, result keeps its default of 0 and error holds the message.
        ''' Other exceptions are not caught here.
        ''' </summary>
        <ValidateInput(False)>
        Function UpdateAttendanceRate(ByVal AttendanceHistoryID As Integer?, ByVal ChildID As Integer?, ByVal AbsenceTypeID As Integer?, ByVal RateTypeID As Integer?, ByVal FullTimeRate As Decimal?, ByVal PartTimeRate As Decimal?, ByVal AttendanceDate As Date?) As JsonResult
            Dim res As Integer
            Dim errorMessage As String = ""
            Try
                res = _PPRepository.UpdateAttendanceRate(AttendanceHistoryID, ChildID, AbsenceTypeID, RateTypeID, FullTimeRate, PartTimeRate, AttendanceDate)
            Catch ex As CAREData.ModelValidation.ModelValidationException
                errorMessage = ex.Message
            End Try
            Return Json(New With {.result = res, .[error] = errorMessage}, JsonRequestBehavior.AllowGet)
        End Function

        ''' <summary>
        ''' Applies a rate change across the child's attendance, then redraws the _Att_Detail
        ''' partial. Rates is handed to the repository as one string and UpdateAll as an integer
        ''' flag, neither parsed here. The bulk update runs first, so AttendanceListingDisplay
        ''' returns rows that already carry the new rates.
        ''' </summary>
        <ValidateInput(False)>
        Function UpdateAttendanceRate_Bulk(ByVal AttendanceHistoryID As Integer?, ByVal ChildID As Integer?, ByVal ProviderID As Integer?, ByVal StartDate As String, ByVal StopDate As String, ByVal RateTypeID As Integer?, ByVal CareTimeID As Integer?, ByVal Rates As String, ByVal UpdateAll As Integer) As ActionResult
            _PPRepository.UpdateAttendanceRate_Bulk(AttendanceHistoryID, ChildID, ProviderID, StartDate, StopDate, RateTypeID, CareTimeID, Rates, UpdateAll)
            ' Repositories
            If _AttRepository Is Nothing Then _AttRepository = _CAREDataRepository.AttendanceEntryRepository

            ' Create a list from the supplied data
            Dim attendanceList As List(Of AttendanceHistoryDisplay) = _PPRepository.AttendanceListingDisplay(ChildID, ProviderID, StartDate, StopDate)
            'Classroom List
            Dim classrooms As New List(Of Classroom)
            classrooms.Add(New Classroom() With {.Name = ""})
            classrooms.AddRange(_AttRepository.Classrooms(ProviderID))
            ViewData("Classrooms") = classrooms
            'AbsentTypes List
            Dim absenceTypes = New List(Of AbsenceType)
            absenceTypes.Add(New AbsenceType() With {.ID = 0, .Name = "Not Absent", .Excused = True})
            absenceTypes.AddRange(_AttRepository.AbsenceTypes)
            ViewData("AbsenceTypes") = absenceTypes
            'programs
            Dim programs = New List(Of Program)
            programs.Add(New Program() With {.Name = ""})
            programs.AddRange(_AttRepository.Programs)
            ViewData("programs") = programs
            'rateType List
            Dim rateTypes As New List(Of RateType)
            ' Rate types are sorted by name and added after the blank entry, so the blank stays
            ' first whatever the sort gives.
            rateTypes.Add(New RateType() With {.Name = ""})
            rateTypes.AddRange(_PPRepository.RateTypes().OrderBy(Function(n) n.Name))
            ViewData("RateTypes") = rateTypes
            ViewData("ChildID") = ChildID
            ViewData("ProviderID") = ProviderID
            ViewData("StartDate") = StartDate
            ViewData("StopDate") = StopDate
            Return View("_Att_Detail", attendanceList)
        End Function

        ''' <summary>
        ''' Deletes one attendance detail and redraws _Att_Detail with the same lists as
        ''' UpdateAttendanceRate_Bulk. AttendanceHistoryDetailID and providerID are non-nullable, so
        ''' MVC model binding throws if either is missing from the request.
        ''' </summary>
        Function DeleteAttendance(ByVal AttendanceID As Integer?, ByVal AttendanceHistoryDetailID As Integer, ByVal childID As Integer?, ByVal providerID As Integer, ByVal startDate As String, ByVal stopdate As String) As ActionResult

            ' Repositories
            If _AttRepository Is Nothing Then _AttRepository = _CAREDataRepository.AttendanceEntryRepository
            ' The delete runs before the listing is loaded, so the redrawn grid no longer holds
            ' the removed row.
            _PPRepository.DeleteAttendance(AttendanceHistoryDetailID)

            ' Create a list from the supplied data
            Dim attendanceList As List(Of AttendanceHistoryDisplay) = _PPRepository.AttendanceListingDisplay(childID, providerID, startDate, stopdate)
            Dim row As AttendanceHistoryDisplay = attendanceList.Where(Function(x) x.TimeSheetEntryAttendance.AttendanceID = AttendanceID).FirstOrDefault
            'Classroom List
            Dim classrooms As New List(Of Classroom)
            classrooms.Add(New Classroom() With {.Name = ""})
            classrooms.AddRange(_AttRepository.Classrooms(providerID))
            ViewData("Classrooms") = classrooms
            'AbsentTypes List
            Dim absenceTypes = New List(Of AbsenceType)
            absenceTypes.Add(New AbsenceType() With {.ID = 0, .Name = "Not Absent", .Excused = True})
            absenceTypes.AddRange(_AttRepository.AbsenceTypes)
            ViewData("AbsenceTypes") = absenceTypes
            'programs
            Dim programs = New List(Of Program)
            programs.Add(New Program() With {.Name = ""})
            programs.AddRange(_AttRepository.Programs)
            ViewData("programs") = programs
            'rateType List
            Dim rateTypes As New List(Of RateType)
            rateTypes.Add(New RateType() With {.Name = ""})
            rateTypes.AddRange(_PPRepository.RateTypes().OrderBy(Function(n) n.Name))
            ViewData("RateTypes") = rateTypes
            ViewData("ChildID") = childID
            ViewData("ProviderID") = providerID
            ViewData("StartDate") = startDate
            ViewData("StopDate") = stopdate
            Return View("_Att_Detail", attendanceList)
        End Function
    End Class

End Namespace
