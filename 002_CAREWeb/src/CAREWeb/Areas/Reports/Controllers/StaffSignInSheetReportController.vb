' Produces the Staff Sign In Sheet. OnActionExecuting names the security object, registers the
' start and stop date rules and publishes their client-side form. Index checks report rights and
' names the report for the view. DisplayReport converts provider, classroom and dates into stored
' procedure parameters, keeps the raw dates as additional parameters, and picks between the plain
' preview and two Excel variants.
Namespace CAREWeb.Areas.Reports.Controllers

    Public Class StaffSignInSheetReportController
        Inherits ReportController

        Protected Overrides Sub OnActionExecuting(filterContext As System.Web.Mvc.ActionExecutingContext)
            MyBase.OnActionExecuting(filterContext)
            ' ObjectName also becomes FileName and the view's ReportName, so all three change
            ' together.
            ObjectName = "StaffSignInSheetReport"
            SetSecurityInformation()

            Validator.Validations.Add(New CAREData.ModelValidation.Validations.ValidateDate("StartDate", "A valid start date is required."))
            Validator.Validations.Add(New CAREData.ModelValidation.Validations.ValidateDate("StopDate", "A valid stop date is required."))
            Validator.Validations.Add(New CAREData.ModelValidation.Validations.ValidateDateRange("StartDate", "StopDate", "Stop date must be on or after start date."))
            Validator.Validations.Add(New CAREData.ModelValidation.Validations.ValidateNotEmpty("StartDate", "You must enter a start date."))
            Validator.Validations.Add(New CAREData.ModelValidation.Validations.ValidateNotEmpty("StopDate", "You must enter a stop date."))

            ViewData("ClientSideValidations") = Validator.ClientSideValidations()
        End Sub

        Function Index() As ActionResult
            Try
                CAREDataRepository.CheckSecurityRightsReport()
                ' On success, execution leaves the Try and reaches the Return View after it; only
                ' a ModelValidationException returns the Error view early.
                ViewData("ReportName") = ObjectName
                ViewData("ReportDisplayName") = "Staff Sign In Sheet"

            Catch ex As CAREData.ModelValidation.ModelValidationException
                ProcessValidationErrors(ex, CAREDataRepository)
                DisplayNotice(ex.Message)
                Return View("Error")
            End Try
            Return View()
        End Function
        Function DisplayReport(ByVal form As FormCollection) As ActionResult
            Dim parameter As New List(Of SqlClient.SqlParameter)
            ' Empty provider or classroom fields go through DefaultIfEmpty with 0, and empty dates
            ' with DBNull.Value.
            parameter.Add(New SqlClient.SqlParameter("@criProviderID", DefaultIfEmpty(FixDataType(form("ProviderID"), SqlDbType.Int), 0)))
            parameter.Add(New SqlClient.SqlParameter("@criClassroomID", DefaultIfEmpty(FixDataType(form("ClassroomID"), SqlDbType.Int), 0)))
            parameter.Add(New SqlClient.SqlParameter("@criStartDate", DefaultIfEmpty(FixDataType(form("StartDate"), SqlDbType.Date), DBNull.Value)))
            parameter.Add(New SqlClient.SqlParameter("@criStopDate", DefaultIfEmpty(FixDataType(form("StopDate"), SqlDbType.Date), DBNull.Value)))

            Dim additionalParameters As New List(Of SqlClient.SqlParameter)
            ' These carry the dates exactly as posted, e.g. the unconverted text of StartDate, and
            ' their names have no @ prefix, unlike the stored procedure parameters.
            additionalParameters.Add(New SqlClient.SqlParameter("_StartDate", form("StartDate")))
            additionalParameters.Add(New SqlClient.SqlParameter("_StopDate", form("StopDate")))

            Report = New StaffSignInSheetReport()
            CriteriaData = form
            Parameters = parameter.ToArray
            Me.AdditionalParameters = additionalParameters.ToArray
            FileName = ObjectName
            StoredProcedureName = "srptStaffSignInSheet"

            ' isExcelExport is split on commas because repeated form fields arrive joined; a first
            ' value of 1 or 2 picks the export call, and anything else falls to Return Nothing.
            If form("isExcelExport") IsNot Nothing Then
                Dim isExcel As String() = form("isExcelExport").ToString().Split(","c)
                If CDbl(isExcel(0)) = 1 Then
                    Return Preview(True, CInt(isExcel(0)), True)
                ElseIf CDbl(isExcel(0)) = 2 Then
                    Return Preview(True, CInt(isExcel(0)), False)
                End If
            Else
                Return Preview()
            End If
            Return Nothing
        End Function

    End Class

End Namespace
