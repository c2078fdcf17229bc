' Serves the pending cases report, filtered by family, division, specialist, status code,
' application status and an application date range. It also takes a display-only count of pending
' days to highlight. OnActionExecuting sets the object name, security information, validation
' rules and client scripts before each action. Index checks report rights before returning the
' criteria view. DisplayReport converts the form into stored-procedure parameters and a separate
' additional parameter. It stores them with the report class and file name in inherited state,
' then calls Preview for preview or Excel output.
Imports System.Data.SqlClient
Imports System.Web.Mvc
Imports CAREData

Namespace CAREWeb.Areas.Reports.Controllers
    Public Class PendingCasesReportController
        Inherits ReportController

        Protected Overrides Sub OnActionExecuting(filterContext As Web.Mvc.ActionExecutingContext)
            MyBase.OnActionExecuting(filterContext)

            ObjectName = "PendingCasesReport"

            SetSecurityInformation()

            ' Set validation rules.
            Validator.Validations.Add(New ModelValidation.Validations.ValidateNotEmptyListItem("DivisionID", "You must select a division."))
            Validator.Validations.Add(New ModelValidation.Validations.ValidateInteger("FamilyID", "A valid family ID is required."))
            Validator.Validations.Add(New ModelValidation.Validations.ValidateDate("StartDate", "A valid beginning application date is required."))
            Validator.Validations.Add(New ModelValidation.Validations.ValidateDate("StopDate", "A valid ending application date is required."))
            Validator.Validations.Add(New ModelValidation.Validations.ValidateDateRange("StartDate", "StopDate",
                                                                                        "The ending application date cannot occur earlier than the beginning application date."))
            ' PendingDaysHighlight is only checked for integer form; a blank value is later
            ' replaced by 25.
            Validator.Validations.Add(New ModelValidation.Validations.ValidateInteger("PendingDaysHighlight", "The number of pending days to highlight must be an integer value."))

            ' Write client side validation scripts for all adds and all edits.
            ViewData("ClientSideValidations") = Validator.ClientSideValidations()
        End Sub
        Function Index() As ActionResult
            Try
                ' Check user's security rights to view this screen.
                CAREDataRepository.CheckSecurityRightsReport()

                Return View()
            Catch ex As ModelValidation.ModelValidationException
                ProcessValidationErrors(ex, CAREDataRepository)
                DisplayNotice(ex.Message)
                Return View("Error")
            End Try
        End Function
        Function DisplayReport(ByVal form As FormCollection) As ActionResult
            Const ReportName As String = "srptPendingCases"

            ' Create the report parameters for excel and pdf
            Dim parms As New List(Of SqlParameter)
            ' Each field is converted by FixDataType and then defaulted when empty. The IDs and
            ' application status become 0, the dates become DBNull, and StatusCode, converted as
            ' VarChar, becomes the string "98".
            parms.Add(New SqlParameter("@criFamilyID", utilities.DefaultIfEmpty(utilities.FixDataType(form("FamilyID"), SqlDbType.Int), 0)))
            parms.Add(New SqlParameter("@criDivisionID", utilities.DefaultIfEmpty(utilities.FixDataType(form("DivisionID"), SqlDbType.Int), 0)))
            parms.Add(New SqlParameter("@criSpecialistID", utilities.DefaultIfEmpty(utilities.FixDataType(form("SpecialistID"), SqlDbType.Int), 0)))
            parms.Add(New SqlParameter("@criStatusCode", utilities.DefaultIfEmpty(utilities.FixDataType(form("StatusCode"), SqlDbType.VarChar), "98")))
            parms.Add(New SqlParameter("@criApplicationStatus", utilities.DefaultIfEmpty(utilities.FixDataType(form("ApplicationStatus"), SqlDbType.Int), 0)))
            parms.Add(New SqlParameter("@criApplicationDateFrom", utilities.DefaultIfEmpty(utilities.FixDataType(form("StartDate"), SqlDbType.Date), DBNull.Value)))
            parms.Add(New SqlParameter("@criApplicationDateTo", utilities.DefaultIfEmpty(utilities.FixDataType(form("StopDate"), SqlDbType.Date), DBNull.Value)))

            ' Create the additional parameters.
            Dim additionalParms As New List(Of SqlParameter)
            ' This value goes in AdditionalParameters, not the procedure parameters. For example,
            ' a blank field sends 25 and "40" sends 40.
            additionalParms.Add(New SqlParameter("_PendingDaysHighlight", utilities.DefaultIfEmpty(utilities.FixDataType(form("PendingDaysHighlight"), SqlDbType.Int), 25)))

            ' Set up report parameters to preview.
            Report = New PendingCasesReport()
            CriteriaData = form
            StoredProcedureName = ReportName
            Parameters = parms.ToArray()
            AdditionalParameters = additionalParms.ToArray()
            FileName = "PendingCasesReport"

            ' Export to excel if requested else default to Preview()
            If form("isExcelExport") IsNot Nothing Then
                ' Only the first comma-separated value is read; 1 means landscape Excel and 2
                ' means portrait Excel.
                Dim excelRequest As String() = form("isExcelExport").ToString().Split(",")
                Select Case CDbl(excelRequest(0))
                    Case 1
                        Return Preview(True, CInt(excelRequest(0)), True) ' Excel Landscape
                    Case 2
                        Return Preview(True, CInt(excelRequest(0)), False) ' Excel Portrait
                End Select
            Else
                ' With no export field the report is previewed, with no Excel layout.
                Return Preview(False, 0, False)
            End If

        End Function
    End Class
End Namespace
