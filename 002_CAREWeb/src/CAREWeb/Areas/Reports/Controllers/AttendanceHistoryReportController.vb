' Serves attendance history reports for a child and a provider over an optional date range.
' OnActionExecuting reuses the family report's security object and adds no validation rules of its
' own. DisplayReport builds the plain history report. DisplayReport_ProviderPayment builds a
' variant that also passes the current user and URL-decoded note text. Both fill the inherited
' report properties and then call Preview.
Imports System.Web.Mvc
Imports CAREWeb.Utilities
Imports CAREData
Imports CAREWeb.Utilities.Extensions
Imports CAREData.SecureRepository
Imports CAREData.ModelValidation
Imports CAREData.ModelValidation.Validations
Imports CAREWeb.CAREWeb.Areas.Reports.Data.Providers
Imports System.Data.SqlClient

Namespace CAREWeb.Areas.Reports.Controllers
    Public Class AttendanceHistoryReportController
        Inherits ReportController

        'This report can be called with provider and child parameters to see their attendance history
        Protected Overrides Sub OnActionExecuting(filterContext As ActionExecutingContext)

            'Call the base method
            MyBase.OnActionExecuting(filterContext)

            'Set the ObjectName
            ObjectName = "FamilyReport"

            'Set the security flags
            SetSecurityInformation()

            'Set the validation information
            ViewData("ClientSideValidations") = Validator.ClientSideValidations()

        End Sub

        Function DisplayReport(form As FormCollection) As ActionResult

            Dim reportParameters As New List(Of SqlParameter)

            reportParameters.Add(New SqlParameter("@criChildID", DefaultIfEmpty(FixDataType(form("ChildID"), SqlDbType.Int), 0)))
            reportParameters.Add(New SqlParameter("@criProviderID", DefaultIfEmpty(FixDataType(form("ProviderID"), SqlDbType.Int), 0)))
            ' Empty dates become DBNull, so the date range is optional here, unlike in the
            ' exception report.
            reportParameters.Add(New SqlParameter("@criStartDate", DefaultIfEmpty(FixDataType(form("StartDate"), SqlDbType.Date), DBNull.Value)))
            reportParameters.Add(New SqlParameter("@criStopDate", DefaultIfEmpty(FixDataType(form("StopDate"), SqlDbType.Date), DBNull.Value)))
            ' Attendance ID is always sent as 0 from this action.
            reportParameters.Add(New SqlParameter("@criAttendanceID", 0))

            Report = New AttendanceHistoryReport
            CriteriaData = form
            StoredProcedureName = "srptAttendanceHistory"
            Parameters = reportParameters.ToArray
            FileName = "AttendanceHistoryReport"


            If form("isExcelExport") IsNot Nothing Then
                Dim TempArray() As String = form("isExcelExport").ToString().Split(",")
                ' Any isExcelExport value takes the export path with True as the third argument;
                ' only its first comma-separated part is converted with CInt.
                Return Preview(True, CInt(TempArray(0)), True)
            Else
                Return Preview(False, 0, False)
            End If


        End Function

        Function DisplayReport_ProviderPayment(form As FormCollection) As ActionResult

            Dim reportParameters As New List(Of SqlParameter)

            reportParameters.Add(New SqlParameter("@criChildID", DefaultIfEmpty(FixDataType(form("ChildID"), SqlDbType.Int), 0)))
            reportParameters.Add(New SqlParameter("@criProviderID", DefaultIfEmpty(FixDataType(form("ProviderID"), SqlDbType.Int), 0)))
            reportParameters.Add(New SqlParameter("@criStartDate", DefaultIfEmpty(FixDataType(form("StartDate"), SqlDbType.Date), DBNull.Value)))
            reportParameters.Add(New SqlParameter("@criStopDate", DefaultIfEmpty(FixDataType(form("StopDate"), SqlDbType.Date), DBNull.Value)))
            ' The repository's current user ID is sent both to the procedure and, below, as an
            ' extra report parameter.
            reportParameters.Add(New SqlParameter("@criUserID", CAREDataRepository.UserID))

            Dim addParameters As New List(Of SqlParameter)
            ' Note text is URL-decoded before reaching the report, so "Late%20pickup" becomes
            ' "Late pickup"; these underscore-named values go to AdditionalParameters, not to the
            ' procedure.
            addParameters.Add(New SqlParameter("_PPNotes", Web.HttpUtility.UrlDecode(form("PPNotes"))))
            addParameters.Add(New SqlParameter("_FamilySpecialistNote", Web.HttpUtility.UrlDecode(form("FamilySpecialistNote"))))
            addParameters.Add(New SqlParameter("_UserID", CAREDataRepository.UserID))

            Report = New AttendanceHistoryReport_ProviderPayment
            CriteriaData = form
            AdditionalParameters = addParameters.ToArray

            StoredProcedureName = "srptAttendanceHistory_PPEntry"
            Parameters = reportParameters.ToArray
            FileName = "AttendanceHistoryReport"


            If form("isExcelExport") IsNot Nothing Then
                Dim TempArray() As String = form("isExcelExport").ToString().Split(",")
                Return Preview(True, CInt(TempArray(0)), True)
            Else
                Return Preview(False, 0, False)
            End If


        End Function

    End Class
End Namespace
