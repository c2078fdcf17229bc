' Serves the Attendance Sheet Status report. OnActionExecuting runs before each action, sets
' ObjectName and registers every validation rule. Index checks report rights and loads the status
' and payment technician lookups for the criteria form. DisplayReport maps the posted form to the
' parameters of srptTimeSheetStatus_CAREnet, adds a printed user ID criterion and sets the report,
' timeout and server options on the inherited ReportController properties. It then returns
' Preview, whose arguments depend on the isExcelExport field.
Imports CAREData
Imports System.Web.Mvc
Imports CAREData.ModelValidation
Imports CAREData.ModelValidation.Validations
Imports System.Data.SqlClient

Namespace CAREWeb.Areas.Reports.Controllers
    Public Class AttendanceSheetStatusReportController
        Inherits ReportController

        ''' <summary>
        ''' The validation rules are registered here, before any action runs, so both Index and
        ''' DisplayReport requests carry them. ViewData receives ClientSideValidations on each
        ''' request.
        ''' </summary>
        Protected Overrides Sub OnActionExecuting(ByVal filterContext As ActionExecutingContext)
            MyBase.OnActionExecuting(filterContext)
            ObjectName = "AttendanceSheetStatusReport"
            Me.SetSecurityInformation()

            'Add validation rules for required fields
            Me.Validator.Validations.Add(New ValidateNotEmptyListItem("DivisionID", "You must select a division."))
            Me.Validator.Validations.Add(New ValidateInteger("ChildID", "A valid child ID is required."))
            Me.Validator.Validations.Add(New ValidateInteger("FamilyID", "A valid family ID is required."))
            Me.Validator.Validations.Add(New ValidateInteger("ProviderID", "A valid provider ID is required."))
            ' Status dates use rules that allow a time part, while the service dates below use
            ' date-only rules. Each start and stop pair is followed by a range rule that requires
            ' the stop to be on or after the start.
            Me.Validator.Validations.Add(New ValidateDateAndTime("StatusStartDate", "A valid status start date is required."))
            Me.Validator.Validations.Add(New ValidateDateAndTime("StatusStopDate", "A valid status stop date is required."))
            Me.Validator.Validations.Add(New ValidateDateRange("StatusStartDate", "StatusStopDate", "The status stop date must be on or after the status start date."))
            Me.Validator.Validations.Add(New ValidateDate("ServiceStartDate", "A valid service start date is required."))
            Me.Validator.Validations.Add(New ValidateDate("ServiceStopDate", "A valid service stop date is required."))
            Me.Validator.Validations.Add(New ValidateDateRange("ServiceStartDate", "ServiceStopDate", "The service stop date must be on or after the service start date."))
            Me.Validator.Validations.Add(New ValidateInteger("AttendanceSheetIDFrom", "A valid beginning attendance sheet ID is required."))
            Me.Validator.Validations.Add(New ValidateInteger("AttendanceSheetIDTo", "A valid ending attendance sheet ID is required."))
            ' The rule requires AttendanceSheetIDTo to be greater than or equal to
            ' AttendanceSheetIDFrom. For example From 10 with To 5 fails, while From 5 with To 5
            ' passes.
            Me.Validator.Validations.Add(New ValidateNumericRange("AttendanceSheetIDFrom", "AttendanceSheetIDTo", "The ending attendance sheet ID must be greater than or equal to the beginning attendance sheet ID."))
            Me.ViewData("ClientSideValidations") = Me.Validator.ClientSideValidations()
        End Sub

        Function Index() As ActionResult
            Try
                CAREDataRepository.CheckSecurityRightsReport()

                'Place any other code needed by the view (e.g. lookups) in the ViewData dictionary
                Me.ViewData("ReportName") = Me.ObjectName
                Me.ViewData("ReportDisplayName") = "Attendance Sheet Status"
                ' Two lookups feed the form: attendance sheet statuses, and PaymentTech
                ' specialists fetched with 0 and 0 as the other arguments. The specialists are
                ' sorted by last name and built into a list before the view renders.
                Me.ViewData("AttendanceSheetStatus") = CAREDataRepository.AttendanceSheetStatuses()
                Me.ViewData("PaymentTech") = CAREDataRepository.Specialists(SpecialistDepartment.PaymentTech, 0, 0).OrderBy(Function(e) e.LastName).ToList()
                'Return the view
                Return View()
            Catch ex As ModelValidationException
                ProcessValidationErrors(ex, CAREDataRepository)
                DisplayNotice(ex.Message)
                Return View("Error")
            End Try
        End Function
        Public Function DisplayReport(ByVal form As FormCollection) As ActionResult
            ' Define parameters that will be passed to stored proc
            Dim sqlParameters As New Generic.List(Of SqlClient.SqlParameter)
            ' Numeric criteria go through FixDataType as Int with a fallback of 0. Date criteria
            ' go through it as Date with a fallback of DBNull.Value. ProviderAPID skips
            ' FixDataType and falls back to DBNull.Value.
            sqlParameters.Add(New SqlClient.SqlParameter("@criDivisionID", DefaultIfEmpty(FixDataType(form("DivisionID"), SqlDbType.Int), 0)))
            sqlParameters.Add(New SqlClient.SqlParameter("@criFamilyID", DefaultIfEmpty(FixDataType(form("FamilyID"), SqlDbType.Int), 0)))
            sqlParameters.Add(New SqlClient.SqlParameter("@criChildID", DefaultIfEmpty(FixDataType(form("ChildID"), SqlDbType.Int), 0)))
            sqlParameters.Add(New SqlClient.SqlParameter("@criProgramID", DefaultIfEmpty(FixDataType(form("ProgramID"), SqlDbType.Int), 0)))
            sqlParameters.Add(New SqlClient.SqlParameter("@criSpecialistID", DefaultIfEmpty(FixDataType(form("SpecialistID"), SqlDbType.Int), 0)))
            sqlParameters.Add(New SqlClient.SqlParameter("@criProviderID", DefaultIfEmpty(FixDataType(form("ProviderID"), SqlDbType.Int), 0)))
            sqlParameters.Add(New SqlClient.SqlParameter("@criProviderAPID", DefaultIfEmpty(form("ProviderAPID"), DBNull.Value)))
            sqlParameters.Add(New SqlClient.SqlParameter("@criProviderSpecialistID", DefaultIfEmpty(FixDataType(form("ProviderSpecialistID"), SqlDbType.Int), 0)))
            ' The three ID list fields are passed as raw form text with no conversion or fallback.
            ' An absent field therefore leaves the parameter value as Nothing rather than DBNull.
            sqlParameters.Add(New SqlClient.SqlParameter("@criTimeSheetStatusIDList", form("TimeSheetStatusIDList")))
            sqlParameters.Add(New SqlClient.SqlParameter("@criTimeSheetStatusIDIsNotList", form("TimeSheetStatusIDIsNotList")))
            sqlParameters.Add(New SqlClient.SqlParameter("@criPaymentTechnicianIDs", form("PaymentTechnicianIDList")))
            sqlParameters.Add(New SqlClient.SqlParameter("@criTimeSheetIDStart", DefaultIfEmpty(FixDataType(form("AttendanceSheetIDFrom"), SqlDbType.Int), 0)))
            sqlParameters.Add(New SqlClient.SqlParameter("@criTimeSheetIDStop", DefaultIfEmpty(FixDataType(form("AttendanceSheetIDTo"), SqlDbType.Int), 0)))
            sqlParameters.Add(New SqlClient.SqlParameter("@criStatusUserID", DefaultIfEmpty(FixDataType(form("UserID"), SqlDbType.Int), 0)))
            sqlParameters.Add(New SqlClient.SqlParameter("@criSortBy", DefaultIfEmpty(FixDataType(form("SortBy"), SqlDbType.Int), 0)))
            sqlParameters.Add(New SqlClient.SqlParameter("@criStatusStartDate", DefaultIfEmpty(FixDataType(form("StatusStartDate"), SqlDbType.Date), DBNull.Value)))
            sqlParameters.Add(New SqlClient.SqlParameter("@criStatusStopDate", DefaultIfEmpty(FixDataType(form("StatusStopDate"), SqlDbType.Date), DBNull.Value)))
            sqlParameters.Add(New SqlClient.SqlParameter("@criServiceStartDate", DefaultIfEmpty(FixDataType(form("ServiceStartDate"), SqlDbType.Date), DBNull.Value)))
            sqlParameters.Add(New SqlClient.SqlParameter("@criServiceStopDate", DefaultIfEmpty(FixDataType(form("ServiceStopDate"), SqlDbType.Date), DBNull.Value)))
            sqlParameters.Add(New SqlClient.SqlParameter("@criCurrentStatus", Utilities.GetCheckboxValue(form("CurrentStatus"))))
            ' Define parameters that print on the report
            Dim criteriaParameters As New Generic.List(Of SqlClient.SqlParameter)
            ' This list becomes AdditionalParameters, not stored-procedure input. It carries the
            ' current repository user ID under the name _UserID.
            criteriaParameters.Add(New SqlClient.SqlParameter("_UserID", CAREDataRepository.UserID))

#Region "Pass parameters to report control"
            Me.Report = New AttendanceSheetStatusReport
            Me.CriteriaData = form
            Me.StoredProcedureName = "srptTimeSheetStatus_CAREnet"
            Me.Parameters = sqlParameters.ToArray
            Me.AdditionalParameters = criteriaParameters.ToArray
            Me.FileName = Me.ObjectName
            ' These two settings are set on top of the common report properties before Preview is
            ' called.
            Me.Timeout = 5600
            Me.RunOnReportServer = True
#End Region
            ' Only the text before the first comma decides the call. "1" gives Preview(True, "1",
            ' True), "2" gives Preview(True, "2", False), and an absent field gives Preview(False,
            ' 0, False).
            If form("isExcelExport") IsNot Nothing Then
                Dim arrParams() As String
                arrParams = form("isExcelExport").ToString().Split(",")
                If arrParams(0) = 1 Then
                    Return Preview(True, arrParams(0), True)
                ElseIf arrParams(0) = 2 Then
                    Return Preview(True, arrParams(0), False)
                End If
            Else
                Return Preview(False, 0, False)
            End If
        End Function

    End Class
End Namespace
