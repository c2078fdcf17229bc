' Serves the projection report screen: it validates the criteria form, runs a long projection
' calculation through a stored procedure, lets the page poll its progress or cancel it, and
' renders or exports the resulting report. SetCriteria builds the shared SQL parameter list, and
' ProcessProjection, DisplayReport and ExportReport each add their own extra parameters to it. The
' ProjectionFormat system option is read in several places, and a value of 2 turns on the pending
' start and stop dates in both validation and the Index view data. DisplayReport and ExportReport
' fill the base controller's report properties, remove the Projections lock, then hand off to
' Preview.
Imports CAREData
Imports CAREData.ModelValidation
Imports System.Data.SqlClient
Imports System.Web.Mvc

Namespace CAREWeb.Areas.Reports.Controllers
    ''' <summary>
    ''' Read-only session state means requests here do not take the exclusive ASP.NET session lock,
    ''' so status polling and cancel calls from the same session can run while a ProcessProjection
    ''' request is still executing.
    ''' </summary>
    <System.Web.Mvc.SessionState(System.Web.SessionState.SessionStateBehavior.[ReadOnly])>
    Public Class ProjectionReportController
        Inherits ReportController
        ''' <summary>
        ''' Set on every request in OnActionExecuting; DisplayReport and ExportReport use it to
        ''' remove the Projections lock.
        ''' </summary>
        Private LockRepository As LockRepository

        ''' <summary>
        ''' Runs before each action: base setup and security information come first, then the
        ''' validator receives its rules, and the client-side form of those rules is put in ViewData
        ''' for the view.
        ''' </summary>
        Protected Overrides Sub OnActionExecuting(filterContext As ActionExecutingContext)
            MyBase.OnActionExecuting(filterContext)
            ObjectName = "ProjectionReport"
            SetSecurityInformation()

            LockRepository = CareDataRepository.LockRepository

            Validator.Validations.Add(New Validations.ValidateDate("StartDate", "A valid start date is required."))
            Validator.Validations.Add(New Validations.ValidateNotEmpty("StartDate", "You must enter a start date."))
            Validator.Validations.Add(New Validations.ValidateDate("StopDate", "A valid stop date is required."))
            Validator.Validations.Add(New Validations.ValidateNotEmpty("StopDate", "You must enter a stop date."))
            ' With the two checks above, each date must be present and parse, and StopDate may not
            ' fall before StartDate.
            Validator.Validations.Add(New Validations.ValidateDateRange("StartDate", "StopDate", "The stop date cannot occur earlier than the start date."))
            Validator.Validations.Add(New Validations.ValidateNotEmptyListItem("DivisionID", "You must select a division."))
            Validator.Validations.Add(New Validations.ValidateInteger("ChildID", "A valid child ID is required."))
            Validator.Validations.Add(New Validations.ValidateInteger("FamilyID", "A valid family ID is required."))
            Validator.Validations.Add(New Validations.ValidateInteger("ProviderID", "A valid provider ID is required."))
            Validator.Validations.Add(New Validations.ValidateInteger("ScheduleID", "A valid schedule ID is required."))

            ' Pending dates are validated only when ProjectionFormat equals 2, the same condition
            ' Index uses for ShowPending; DisplayReport and ExportReport pass this option on as
            ' _ProjectionReportFormat.
            If Convert.ToInt32(CAREDataRepository.GetSystemOption("ProjectionFormat")) = 2 Then
                Validator.Validations.Add(New Validations.ValidateDate("PendingStartDate", "A valid pending start date is required."))
                Validator.Validations.Add(New Validations.ValidateDate("PendingStopDate", "A valid pending stop date is required."))
                Validator.Validations.Add(New Validations.ValidateDateRange("PendingStartDate", "PendingStopDate", "The pending stop date cannot occur earlier than the pending start date."))
            End If

            ' Must follow all Add calls so the client-side rules include the conditional
            ' pending-date checks.
            ViewData("ClientSideValidations") = Validator.ClientSideValidations()
        End Sub

        Function Index() As ActionResult
            Try
                ' If the rights check or any option read throws ModelValidationException, the
                ' notice is shown and the Error view is returned; other exceptions are not caught
                ' here.
                CareDataRepository.CheckSecurityRightsReport()

                ' Default criteria dates come from the ProjectionStart and ProjectionStop system
                ' options, converted through their string form.
                ViewData("StartDate") = Convert.ToDateTime(CAREDataRepository.GetSystemOption("ProjectionStart").ToString())
                ViewData("StopDate") = Convert.ToDateTime(CAREDataRepository.GetSystemOption("ProjectionStop").ToString())
                ViewData("ShowPending") = Convert.ToInt32(CAREDataRepository.GetSystemOption("ProjectionFormat")) = 2
                ViewData("PendingStartDate") = ViewData("StartDate")
                ' Pending stop defaults to one day before Utilities.FirstDayOfMonth; if that is
                ' the 1st of a month, the result is the last day of the month before.
                ViewData("PendingStopDate") = DateAdd(DateInterval.Day, -1, Utilities.FirstDayOfMonth)
                ViewData("ProjectionProcessSecurityObject") = CareDataRepository.SecurityRepository.FindObjectRights("ProcessProjectionReport")

                Return View()
            Catch ex As ModelValidation.ModelValidationException
                ProcessValidationErrors(ex, CareDataRepository)
                DisplayNotice(ex.Message)
                Return View("Error")
            End Try
        End Function

        ''' <summary>
        ''' Each field passes through FixDataType and DefaultIfEmpty, with DBNull.Value as the
        ''' fallback for the two dates and 0 for the eight IDs; every caller gets these ten
        ''' parameters and appends its own.
        ''' </summary>
        Public Function SetCriteria(form As FormCollection) As List(Of SqlParameter)
            Return New List(Of SqlParameter) From {
                New SqlParameter("@criStartDate", DefaultIfEmpty(FixDataType(form("StartDate"), Utilities.DATATYPES.DATE), DBNull.Value)),
                New SqlParameter("@criStopDate", DefaultIfEmpty(FixDataType(form("StopDate"), Utilities.DATATYPES.DATE), DBNull.Value)),
                New SqlParameter("@criDivisionID", DefaultIfEmpty(FixDataType(form("DivisionID"), Utilities.DATATYPES.INT), 0)),
                New SqlParameter("@criFamilyID", DefaultIfEmpty(FixDataType(form("FamilyID"), Utilities.DATATYPES.INT), 0)),
                New SqlParameter("@criChildID", DefaultIfEmpty(FixDataType(form("ChildID"), Utilities.DATATYPES.INT), 0)),
                New SqlParameter("@criProgramID", DefaultIfEmpty(FixDataType(form("ProgramID"), Utilities.DATATYPES.INT), 0)),
                New SqlParameter("@criProgramGroupID", DefaultIfEmpty(FixDataType(form("ProgramGroupID"), Utilities.DATATYPES.INT), 0)),
                New SqlParameter("@criScheduleID", DefaultIfEmpty(FixDataType(form("ScheduleID"), Utilities.DATATYPES.INT), 0)),
                New SqlParameter("@criProviderID", DefaultIfEmpty(FixDataType(form("ProviderID"), Utilities.DATATYPES.INT), 0)),
                New SqlParameter("@criSpecialistID", DefaultIfEmpty(FixDataType(form("SpecialistID"), Utilities.DATATYPES.INT), 0))
            }
        End Function

        ''' <summary>
        ''' Runs spCalc with the criteria plus the current user ID and a fixed option of 2, passing
        ''' False and 3600 as the other arguments; the request waits for the procedure to finish,
        ''' and its result is returned as success.
        ''' </summary>
        Function ProcessProjection(form As FormCollection) As JsonResult
            Dim ParameterList As List(Of SqlParameter) = SetCriteria(form)

            ParameterList.Add(New SqlParameter("@criUserID", CareDataRepository.UserID))
            ParameterList.Add(New SqlParameter("@criOption", 2))

            Dim DatabaseUtilities As New DatabaseUtilities(CareDataRepository.Entities.Connection)
            Dim results = DatabaseUtilities.ExecuteProcedure("spCalc", False, 3600, ParameterList.ToArray)

            Return Json(New With {.success = results})
        End Function

        ''' <summary>
        ''' Returns the first Projection_CheckStatus row's current record and total count for the
        ''' page to poll; GET is allowed so it can be called without a form post.
        ''' </summary>
        Function ProjectionStatus_CheckStatus() As JsonResult
            Dim result As Projection_CheckStatusItem = CareDataRepository.Entities.Projection_CheckStatus().FirstOrDefault
            Return Json(New With {.currentRecord = result.CurrentRecord, .totalRecordCount = result.TotalRecordCount}, JsonRequestBehavior.AllowGet)
        End Function

        Function ProjectionProcessCancel() As JsonResult
            Dim ParameterList As New List(Of SqlParameter)
            ParameterList.Add(New SqlParameter("@criCancelled", 1))
            Dim DatabaseUtilities As New DatabaseUtilities(CareDataRepository.Entities.Connection)
            Dim results = DatabaseUtilities.ExecuteProcedure("sfrmProjectionCancel", ParameterList.ToArray)

            Return Json(New With {.success = results}, JsonRequestBehavior.AllowGet)
        End Function

        Public Function Status() As ActionResult
            Return View()
        End Function

        ''' <summary>
        ''' Adds the pending dates (DBNull.Value when blank) to the shared criteria and passes the
        ''' ProjectionFormat value separately as _ProjectionReportFormat, outside the @ procedure
        ''' parameters.
        ''' </summary>
        Public Function DisplayReport(form As FormCollection) As ActionResult
            Dim ParameterList As List(Of SqlParameter) = SetCriteria(form)
            ParameterList.Add(New SqlParameter("@criPendingStartDate", DefaultIfEmpty(FixDataType(form("PendingStartDate"), Utilities.DATATYPES.DATE), DBNull.Value)))
            ParameterList.Add(New SqlParameter("@criPendingStopDate", DefaultIfEmpty(FixDataType(form("PendingStopDate"), Utilities.DATATYPES.DATE), DBNull.Value)))

            Dim AdditionalParameterList As New List(Of SqlParameter)
            AdditionalParameterList.Add(New SqlParameter("_ProjectionReportFormat", Convert.ToInt32(CAREDataRepository.GetSystemOption("ProjectionFormat"))))

            Me.Report = New ProjectionReport
            Me.CriteriaData = form
            Me.StoredProcedureName = "srptProjection"
            Me.Timeout = 5600
            Me.Parameters = ParameterList.ToArray
            Me.AdditionalParameters = AdditionalParameterList.ToArray
            Me.FileName = "ProjectionReport"

            ' The lock is removed before the output branch is chosen, so every output path clears
            ' it.
            LockRepository.DeleteLock("Projections")

            ' FormCollection joins repeated keys with commas, so only the first isExcelExport
            ' value decides: 1 gives Preview(True, value, True), 2 gives Preview(True, value,
            ' False), and an absent key gives Preview(False, 0, False).
            If (form("isExcelExport") IsNot Nothing) Then
                Dim valueArray() As String = form("isExcelExport").ToString().Split(",")
                If valueArray(0) = 1 Then
                    Return Preview(True, valueArray(0), True)
                ElseIf valueArray(0) = 2 Then
                    Return Preview(True, valueArray(0), False)
                End If
            Else
                Return Preview(False, 0, False)
            End If
        End Function

        ''' <summary>
        ''' Builds the same parameters and report settings as DisplayReport, but accepts POST only,
        ''' and any isExcelExport value takes the Preview(True, value, True) branch.
        ''' </summary>
        <AcceptVerbs(HttpVerbs.Post)>
        Function ExportReport(form As FormCollection) As ActionResult
            Dim ParameterList As List(Of SqlParameter) = SetCriteria(form)
            ParameterList.Add(New SqlParameter("@criPendingStartDate", DefaultIfEmpty(FixDataType(form("PendingStartDate"), Utilities.DATATYPES.DATE), DBNull.Value)))
            ParameterList.Add(New SqlParameter("@criPendingStopDate", DefaultIfEmpty(FixDataType(form("PendingStopDate"), Utilities.DATATYPES.DATE), DBNull.Value)))

            Dim AdditionalParameterList As New List(Of SqlParameter)
            AdditionalParameterList.Add(New SqlParameter("_ProjectionReportFormat", Convert.ToInt32(CAREDataRepository.GetSystemOption("ProjectionFormat"))))


            Me.Report = New ProjectionReport
            Me.CriteriaData = form
            Me.StoredProcedureName = "srptProjection"
            Me.Timeout = 5600
            Me.Parameters = ParameterList.ToArray
            Me.AdditionalParameters = AdditionalParameterList.ToArray
            Me.FileName = "ProjectionReport"

            LockRepository.DeleteLock("Projections")

            If (form("isExcelExport") IsNot Nothing) Then
                Dim valueArray() As String = form("isExcelExport").ToString().Split(",")
                Return Preview(True, valueArray(0), True)
            Else
                Return Preview(False, 0, False)
            End If

        End Function

    End Class
End Namespace
