' Offers an attendance-hours-by-month report that can be run on its own or from a family or child
' screen. Index and Criteria both register the same date checks, pass them to the view as
' client-side validations and seed a default date span. Index also checks report rights and adds
' division and ID checks. DisplayReport turns the posted criteria into stored-procedure parameters
' according to which caller opened it, sets the inherited report fields, and calls Preview for the
' screen or for an Excel export.
Option Strict Off

Imports System.Web.Mvc
Imports System.Data.SqlClient
Imports System.Web.Script.Serialization

Imports CAREWeb.ClientData
Imports CAREData.ModelValidation.Validations
Imports CAREData
Imports CAREWeb.Utilities

Namespace CAREWeb.Areas.Reports.Controllers
Public Class AttendanceHoursByMonthReportController
    Inherits ReportController


    Protected Overrides Sub OnActionExecuting(filterContext As System.Web.Mvc.ActionExecutingContext)

        MyBase.OnActionExecuting(filterContext)

        ' ObjectName is set first so it is already in place when SetSecurityInformation is called
        ' without an argument.
        ObjectName = "AttendanceHoursByMonthReport"
        SetSecurityInformation()

    End Sub

    Function Index() As ActionResult
        Try
            'Check Security
            CAREDataRepository.CheckSecurityRightsReport()

            ' Setup validations
            Validator.Validations.Add(New ValidateNotEmptyListItem("DivisionID", "You must select a division."))
            ' Only the two dates later get a ValidateNotEmpty check; the ID fields get a type
            ' check alone.
            Validator.Validations.Add(New ValidateInteger("FamilyID", "A valid family ID is required."))
            Validator.Validations.Add(New ValidateInteger("ChildID", "A valid child ID is required."))
            Validator.Validations.Add(New ValidateInteger("ProviderID", "A valid provider ID is required."))
            Validator.Validations.Add(New ValidateDate("StartDate", "A valid attendance period start date is required."))
            Validator.Validations.Add(New ValidateDate("StopDate", "A valid attendance period stop date is required."))

            Validator.Validations.Add(New ValidateNotEmpty("StartDate", "You must enter an attendance period start date."))
            Validator.Validations.Add(New ValidateNotEmpty("StopDate", "You must enter an attendance period stop date."))

            Validator.Validations.Add(New ValidateDateRange("StartDate", "StopDate", "The attendance period stop date must be on or after the attendance period start date."))

            ' Called after every rule has been added, so each one is in place when the client-side
            ' set is built.
            ViewData("ClientSideValidations") = Validator.ClientSideValidations()

            ' StartDate is one month before the value Utilities.FirstDayOfMonth() returns, and
            ' StopDate is the day before it; for a value of 1 March this gives 1 February through
            ' the last day of February.
            ViewData("StartDate") = DateAdd(DateInterval.Month, -1, Utilities.FirstDayOfMonth())
            ViewData("StopDate") = DateAdd(DateInterval.Day, -1, Utilities.FirstDayOfMonth())
            Return View()
        Catch vex As ModelValidation.ModelValidationException
            Call ProcessValidationErrors(vex, CAREDataRepository)
            Call DisplayNotice(vex.Message)
            Return View("Error")
        End Try
    End Function

    ''' <summary>
    ''' Serves the "_Criteria" partial opened from another screen. It registers only the date
    ''' checks, with no division or ID checks, and keeps Id and CallerForm in TempData, which lasts
    ''' into the next request.
    ''' </summary>
    Function Criteria(ByVal Id As Integer, ByVal CallerForm As String) As ActionResult

        ' Setup validations
        Validator.Validations.Add(New ValidateDate("StartDate", "A valid attendance period start date is required."))
        Validator.Validations.Add(New ValidateDate("StopDate", "A valid attendance period stop date is required."))

        Validator.Validations.Add(New ValidateNotEmpty("StartDate", "You must enter an attendance period start date."))
        Validator.Validations.Add(New ValidateNotEmpty("StopDate", "You must enter an attendance period stop date."))

        Validator.Validations.Add(New ValidateDateRange("StartDate", "StopDate", "The attendance period stop date must be on or after the attendance period start date."))

        ViewData("ClientSideValidations") = Validator.ClientSideValidations()

        ViewData("StartDate") = DateAdd(DateInterval.Month, -1, Utilities.FirstDayOfMonth())
        ViewData("StopDate") = DateAdd(DateInterval.Day, -1, Utilities.FirstDayOfMonth())

        TempData("CallerForm") = CallerForm
        TempData("CallerFormID") = Id

        Return View("_Criteria")

    End Function

    Function DisplayReport(ByVal form As FormCollection) As ActionResult

        Dim parameters As New List(Of SqlParameter)
        ' A blank date goes to the procedure as DBNull, while a blank ID filter below defaults to
        ' 0.
        parameters.Add(New SqlParameter("@criStartDate", DefaultIfEmpty(FixDataType(form("StartDate"), SqlDbType.Date), DBNull.Value)))
        parameters.Add(New SqlParameter("@criStopDate", DefaultIfEmpty(FixDataType(form("StopDate"), SqlDbType.Date), DBNull.Value)))
        parameters.Add(New SqlParameter("@criScheduleTypeID", DefaultIfEmpty(FixDataType(form("ScheduleTypeID"), SqlDbType.Int), 0)))
        parameters.Add(New SqlParameter("@criSortGroupBy", FixDataType(form("SortGroupBy"), SqlDbType.Int)))
        ' With CallerForm "Family" or "Child", only the matching ID is taken from CallerFormID and
        ' every other ID filter is sent as 0, whatever the form holds; for example "Child" with
        ' CallerFormID 57 gives @criChildID 57 and @criFamilyID 0. Any other value, or none, uses
        ' the form's own filter fields.
        If form("CallerForm") = "Family" Then
            parameters.Add(New SqlParameter("@criDivisionID", 0))
            parameters.Add(New SqlParameter("@criFamilyID", DefaultIfEmpty(FixDataType(form("CallerFormID"), SqlDbType.Int), 0)))
            parameters.Add(New SqlParameter("@criChildID", 0))
            parameters.Add(New SqlParameter("@criProviderID", 0))
            parameters.Add(New SqlParameter("@criClassroomID", 0))
            parameters.Add(New SqlParameter("@criProgramGroupID", 0))
            parameters.Add(New SqlParameter("@criProgramID", 0))
        ElseIf form("CallerForm") = "Child" Then
            parameters.Add(New SqlParameter("@criDivisionID", 0))
            parameters.Add(New SqlParameter("@criFamilyID", 0))
            parameters.Add(New SqlParameter("@criChildID", DefaultIfEmpty(FixDataType(form("CallerFormID"), SqlDbType.Int), 0)))
            parameters.Add(New SqlParameter("@criProviderID", 0))
            parameters.Add(New SqlParameter("@criClassroomID", 0))
            parameters.Add(New SqlParameter("@criProgramGroupID", 0))
            parameters.Add(New SqlParameter("@criProgramID", 0))
        Else
            parameters.Add(New SqlParameter("@criDivisionID", DefaultIfEmpty(FixDataType(form("DivisionID"), SqlDbType.Int), 0)))
            parameters.Add(New SqlParameter("@criFamilyID", DefaultIfEmpty(FixDataType(form("FamilyID"), SqlDbType.Int), 0)))
            parameters.Add(New SqlParameter("@criChildID", DefaultIfEmpty(FixDataType(form("ChildID"), SqlDbType.Int), 0)))
            parameters.Add(New SqlParameter("@criProviderID", DefaultIfEmpty(FixDataType(form("ProviderID"), SqlDbType.Int), 0)))
            parameters.Add(New SqlParameter("@criClassroomID", DefaultIfEmpty(FixDataType(form("ClassroomID"), SqlDbType.Int), 0)))
            parameters.Add(New SqlParameter("@criProgramGroupID", DefaultIfEmpty(FixDataType(form("ProgramGroupID"), SqlDbType.Int), 0)))
            parameters.Add(New SqlParameter("@criProgramID", DefaultIfEmpty(FixDataType(form("ProgramID"), SqlDbType.Int), 0)))
        End If

        Report = New AttendanceHoursByMonthReport()
        CriteriaData = form
        StoredProcedureName = "srptAttendanceHoursByMonth_CARENET"
        ' The timeout is raised to 300 for this report alone, before Preview is called.
        Me.Timeout = 300
        Me.Parameters = parameters.ToArray()
        FileName = "AttendanceHoursByMonthReport"

        ' FormCollection joins repeated keys with commas, so only the first value counts:
        ' "2,false" selects the export without grid data. With Option Strict Off, that string is
        ' converted to a number to compare it with 1 and 2.
        Dim isExcelExport() As String
        If form("isExcelExport") IsNot Nothing Then
            isExcelExport = form("isExcelExport").ToString().Split(",")
            If isExcelExport(0) = 1 Then
                Return Preview(True, isExcelExport(0), True) ' With grid data
            ElseIf isExcelExport(0) = 2 Then
                Return Preview(True, isExcelExport(0), False) ' Without grid data
            End If
        Else
            ' Without the isExcelExport field, Preview is called with no arguments for the
            ' on-screen report.
            Return Preview()
        End If
    End Function

End Class
End Namespace
