' Serves a monthly food program report. OnActionExecuting runs before every action: it sets the
' security object name and registers required-field validations. Index checks report rights and
' shows the criteria page. The two Display actions turn the posted criteria into parameters for
' the same stored procedure. Each Display action fills the inherited Report, CriteriaData,
' StoredProcedureName, Parameters, AdditionalParameters and FileName properties, and all of these
' must be set before Preview is called. The summary action picks its layout from the claiming
' method and can export to Excel; the detail action always previews the detail layout.
Imports System.Data.SqlClient
Imports System.Web.Mvc
Imports CAREData
Imports CAREData.ModelValidation
Imports CAREData.ModelValidation.Validations
Imports CAREWeb.Utilities

Namespace CAREWeb.Areas.Reports.Controllers
    Public Class ChildAndAdultCareFoodProgramReportController
        Inherits ReportController

        ''' <summary>
        ''' ObjectName is set first, so it is already in place when SetSecurityInformation runs; the
        ''' validations are added before ClientSideValidations is read so the client rules include
        ''' them.
        ''' </summary>
        Protected Overrides Sub OnActionExecuting(filterContext As System.Web.Mvc.ActionExecutingContext)
            MyBase.OnActionExecuting(filterContext)

            ObjectName = "ChildAndAdultCareFoodProgramReport"
            SetSecurityInformation()
            '' Add Validations
            Validator.Validations.Add(New ValidateNotEmptyListItem("DivisionID", "You must select a division."))
            Validator.Validations.Add(New ValidateNotEmptyListItem("Month", "You must select a month."))
            Validator.Validations.Add(New ValidateNotEmptyListItem("Year", "You must select a year."))
            Validator.Validations.Add(New ValidateNotEmptyListItem("ClaimingMethod", "You must select a claiming method."))
            ' ProviderID must parse as an integer, while the four list fields above only need a
            ' non-empty selection.
            Validator.Validations.Add(New ValidateInteger("ProviderID", "A valid provider ID is required."))

            ''Client side validations
            ViewData("ClientSideValidations") = Validator.ClientSideValidations()
        End Sub

        Function Index() As ActionResult
            Try
                ' If the rights check throws a ModelValidationException, the error is reported
                ' through ProcessValidationErrors and DisplayNotice, and the user sees the Error
                ' view instead of the criteria form.
                CAREDataRepository.CheckSecurityRightsReport()

                Return View()
            Catch ex As ModelValidationException
                ProcessValidationErrors(ex, CAREDataRepository)
                DisplayNotice(ex.Message)
                Return View("Error")
            End Try
        End Function

        Function DisplayReport(form As FormCollection) As ActionResult
            Dim lstParameters As New List(Of SqlParameter)

            ' Year and Month arrive as form strings and DateSerial converts them implicitly; the
            ' stop date is derived from the same first-of-month value, so the range covers one
            ' calendar month.
            lstParameters.Add(New SqlParameter("@criStartDate", DateSerial(form("Year"), form("Month"), 1))) 'first of month
            lstParameters.Add(New SqlParameter("@criStopDate", LastDayOfMonth(DateSerial(form("Year"), form("Month"), 1)))) 'Last of month
            ' Blank optional IDs fall back to 0, while DataSource below falls back to 1 and is
            ' typed as TinyInt.
            lstParameters.Add(New SqlParameter("@criDivisionID", DefaultIfEmpty(FixDataType(form("DivisionID"), SqlDbType.Int), 0)))
            lstParameters.Add(New SqlParameter("@criProviderID", DefaultIfEmpty(FixDataType(form("ProviderID"), SqlDbType.Int), 0)))
            lstParameters.Add(New SqlParameter("@criSpecialistID", DefaultIfEmpty(FixDataType(form("SpecialistID"), SqlDbType.Int), 0)))
            lstParameters.Add(New SqlParameter("@criProgramID", DefaultIfEmpty(FixDataType(form("ProgramID"), SqlDbType.Int), 0)))
            lstParameters.Add(New SqlParameter("@criDataSource", DefaultIfEmpty(FixDataType(form("DataSource"), SqlDbType.TinyInt), 1)))
            lstParameters.Add(New SqlParameter("@criExcludeHolidays", GetCheckboxValue(form("ExcludeHolidays"))))
            lstParameters.Add(New SqlParameter("@criExcludeNonOperationalDays", GetCheckboxValue(form("ExcludeProviderNonOperationalDays"))))

            ' These names carry no @ prefix and are kept in a separate list assigned to
            ' AdditionalParameters, not Parameters; ClaimingMethod falls back to 1 when blank.
            Dim aParameters As New List(Of SqlParameter)  'Additional Parameters
            aParameters.Add(New SqlParameter("_HideEnrollmentCounts", GetCheckboxValue(form("HideEnrollmentCounts"))))
            aParameters.Add(New SqlParameter("_ClaimingMethod", DefaultIfEmpty(FixDataType(form("ClaimingMethod"), SqlDbType.Int), 1)))

            ' A claiming method of 2 selects the _Fixed layout, and any other value uses the
            ' standard layout. The test reads the raw form value, not the defaulted one built
            ' above.
            If form("ClaimingMethod") = 2 Then
                Report = New ChildAdultCareFoodProgramReport_Fixed()
            Else
                Report = New ChildAdultCareFoodProgramReport()
            End If
            CriteriaData = form
            StoredProcedureName = "srptChildAndAdultCareFoodProgram"
            Parameters = lstParameters.ToArray()
            AdditionalParameters = aParameters.ToArray
            FileName = "ChildAndAdultCareFoodProgramReport"

            ' isExcelExport can hold several comma-separated values, and only the first is read.
            ' For example, "1,1" gives "1", which calls Preview with True as the third argument; a
            ' first value of 2 passes False instead. In both cases the first argument is True.
            If form.Item("isExcelExport") IsNot Nothing Then
                Dim isExcelExport() As String = form.Item("isExcelExport").ToString.Split(","c)
                If CDbl(isExcelExport(0)) = 1 Then
                    Return Preview(True, isExcelExport(0), True)
                ElseIf CDbl(isExcelExport(0)) = 2 Then
                    Return Preview(True, isExcelExport(0), False)
                End If
            Else
                Return Preview(False, 0, False)
            End If
            ' Reached only when isExcelExport is present but its first value is neither 1 nor 2.
            Return Nothing
        End Function

        Function DisplayDetailReport(form As FormCollection) As ActionResult
            Dim lstParameters As New List(Of SqlParameter)
            Dim aParameters As New List(Of SqlParameter)

            lstParameters.Add(New SqlParameter("@criStartDate", DateSerial(form("Year"), form("Month"), 1))) 'first of month
            lstParameters.Add(New SqlParameter("@criStopDate", LastDayOfMonth(DateSerial(form("Year"), form("Month"), 1)))) 'Last of month
            lstParameters.Add(New SqlParameter("@criDivisionID", DefaultIfEmpty(FixDataType(form("DivisionID"), SqlDbType.Int), 0)))
            lstParameters.Add(New SqlParameter("@criProviderID", DefaultIfEmpty(FixDataType(form("ProviderID"), SqlDbType.Int), 0)))
            lstParameters.Add(New SqlParameter("@criSpecialistID", DefaultIfEmpty(FixDataType(form("SpecialistID"), SqlDbType.Int), 0)))
            lstParameters.Add(New SqlParameter("@criProgramID", DefaultIfEmpty(FixDataType(form("ProgramID"), SqlDbType.Int), 0)))
            lstParameters.Add(New SqlParameter("@criDataSource", DefaultIfEmpty(FixDataType(form("DataSource"), SqlDbType.TinyInt), 1)))
            lstParameters.Add(New SqlParameter("@criExcludeHolidays", GetCheckboxValue(form("ExcludeHolidays"))))
            ' This flag is the only parameter that differs from DisplayReport; it asks the same
            ' stored procedure for detail output.
            lstParameters.Add(New SqlParameter("@criDetailReport", 1))
            lstParameters.Add(New SqlParameter("@criExcludeNonOperationalDays", GetCheckboxValue(form("ExcludeProviderNonOperationalDays"))))

            aParameters.Add(New SqlParameter("_HideEnrollmentCounts", GetCheckboxValue(form("HideEnrollmentCounts"))))
            aParameters.Add(New SqlParameter("_ClaimingMethod", DefaultIfEmpty(FixDataType(form("ClaimingMethod"), SqlDbType.Int), 1)))

            CriteriaData = form
            StoredProcedureName = "srptChildAndAdultCareFoodProgram"
            Parameters = lstParameters.ToArray()
            AdditionalParameters = aParameters.ToArray
            ' The detail layout is used whatever the claiming method, and this action has no Excel
            ' export branch.
            Report = New ChildAdultCareFoodProgramReport_Detail()
            FileName = "ChildAndAdultCareFoodProgramReport"
            Return Preview(False, 0, False)
        End Function
    End Class

End Namespace
