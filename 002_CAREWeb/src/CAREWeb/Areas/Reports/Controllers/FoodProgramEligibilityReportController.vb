' Runs the monthly food program eligibility report and maintains the agency name printed on it.
' DisplayReport turns an optional Month/Year pair into a start date and a stop date that span that
' calendar month. ReportFormat picks both a procedure parameter and one of two report layouts. The
' agency name is read and saved by separate stored procedures, not by a repository, and
' DisplayReport takes it from the posted AgencyName_Report field.
Imports System.Web.Mvc
Imports CAREData
Imports System.Web
Imports System.Data.SqlClient
Imports CAREData.ModelValidation
Imports CAREData.ModelValidation.Validations
Namespace CAREWeb.Areas.Reports.Controllers
    Public Class FoodProgramEligibilityReportController
        Inherits ReportController

        Protected Overrides Sub OnActionExecuting(ByVal filterContext As ActionExecutingContext)
            MyBase.OnActionExecuting(filterContext)

            ' ObjectName is set before SetSecurityInformation and is also used as the export file
            ' name and the view's ReportName.
            ObjectName = "FoodProgramEligibilityReport"

            SetSecurityInformation()

            ' validation checks go here
            Validator.Validations.Add(New ValidateNotEmptyListItem("DivisionID", "You must select a division."))

            Validator.Validations.Add(New ValidateInteger("ProviderID", "A valid provider ID is required."))


            ' AgencyOwnedCenter and SortBy must be chosen in the form. DisplayReport still falls
            ' back to 1 and 2 if they arrive blank.
            Validator.Validations.Add(New ValidateNotEmptyListItem("AgencyOwnedCenter", "You must select an agency owned center filter."))

            Validator.Validations.Add(New ValidateNotEmptyListItem("SortBy", "You must select a sort order."))

            ViewData("ClientSideValidations") = Validator.ClientSideValidations()

        End Sub

#Region " Report Option Views "

        Function Index() As ActionResult

            Try
                CAREDataRepository.CheckSecurityRightsReport()

                ViewData("ReportName") = ObjectName
                ViewData("ReportDisplayName") = "Food Program Eligibility"

                Return View()
            Catch vex As ModelValidation.ModelValidationException

                Dim exViewData As ModelValidation.ModelValidationException = vex

                ProcessValidationErrors(exViewData, CAREDataRepository)

                Dim strNotice = exViewData.Message

                DisplayNotice(strNotice)
                Return View("Error")
            End Try

        End Function

#End Region

#Region " Displays "

        <HandleError(View:="Error_AjaxErrorPartial")>
        <ValidateInput(False)>
        Function DisplayReport(ByVal form As FormCollection) As ActionResult

            Dim Params As New List(Of SqlParameter)
            Params.Add(New SqlParameter("@criDivisionID", DefaultIfEmpty(FixDataType(form("DivisionID"), SqlDbType.Int), 0)))
            Params.Add(New SqlParameter("@criProviderID", DefaultIfEmpty(FixDataType(form("ProviderID"), SqlDbType.Int), 0)))
            Params.Add(New SqlParameter("@criClassroomID", DefaultIfEmpty(FixDataType(form("ClassroomID"), SqlDbType.Int), 0)))

            Dim vStartDate As Date?
            Dim vStopDate As Date?

            ' If either Month or Year is missing or blank, both dates go to the procedure as
            ' DBNull. Because Or is used, every check is evaluated.
            If (form("Month") Is Nothing Or form("Month") = "" Or form("Year") Is Nothing Or form("Year") = "") Then
                vStartDate = Nothing
                vStopDate = Nothing
            Else
                ' The start is day 1 of the month. The stop is one month later minus one day. For
                ' example, Month=2 gives the 28th, or the 29th in a leap year.
                vStartDate = DateSerial(form("Year"), form("Month"), 1)
                vStopDate = DateAdd(DateInterval.Day, -1, DateAdd(DateInterval.Month, 1, DateSerial(form("Year"), form("Month"), 1)))
            End If

            Params.Add(New SqlParameter("@criStartDate", DefaultIfEmpty(FixDataType(vStartDate, SqlDbType.Date), DBNull.Value)))
            Params.Add(New SqlParameter("@criStopDate", DefaultIfEmpty(FixDataType(vStopDate, SqlDbType.Date), DBNull.Value)))
            ' The AgencyOwnedCenter choice is sent as @criChildCareCenter, with 1 as the fallback
            ' when it is blank.
            Params.Add(New SqlParameter("@criChildCareCenter", DefaultIfEmpty(FixDataType(form("AgencyOwnedCenter"), SqlDbType.TinyInt), 1)))
            Params.Add(New SqlParameter("@criReportFormat", DefaultIfEmpty(FixDataType(form("ReportFormat"), SqlDbType.TinyInt), 2)))
            Params.Add(New SqlParameter("@criSortBy", DefaultIfEmpty(FixDataType(form("SortBy"), SqlDbType.TinyInt), 2)))

            'Pass agency name as additional parameter instead of from the header information (the clerical version)
            Dim AdditionalParams As New List(Of SqlParameter)
            ' The agency name posted with the report options is passed on directly, with an empty
            ' string when it is blank.
            AdditionalParams.Add(New SqlParameter("AgencySponsorName", DefaultIfEmpty(FixDataType(form("AgencyName_Report"), SqlDbType.VarChar), "")))

            ' A blank ReportFormat counts as 2, matching the @criReportFormat fallback above. Only
            ' 1 picks the basic layout; every other value gets the extended layout.
            If If(String.IsNullOrEmpty(form("ReportFormat")), CByte(2), System.Convert.ToByte(form("ReportFormat"))) = 1 Then
                Report = New FoodProgramEligibilityReport()
            Else
                Report = New FoodProgramEligibilityReport_Extended()
            End If

            CriteriaData = form
            StoredProcedureName = "srptFoodProgramEligibility"
            Parameters = Params.ToArray
            AdditionalParameters = AdditionalParams.ToArray
            FileName = ObjectName
            ' This report sets a longer Timeout and runs on the report server. The application
            ' report leaves both at their defaults.
            Timeout = 5000
            RunOnReportServer = True

            If form("isExcelExport") IsNot Nothing Then

                Dim reportvalues() As String = form("isExcelExport").ToString.Split(",")

                ' Only the first comma-separated value of isExcelExport matters: "1" and "2"
                ' export, with the last Preview argument set to True and False.
                If reportvalues(0) = 1 Then

                    Return Preview(True, reportvalues(0), True)

                ElseIf reportvalues(0) = 2 Then

                    Return Preview(True, reportvalues(0), False)

                End If

            Else

                Return Preview()

            End If

        End Function

#End Region

#Region "Headers"

        ''' <summary>
        ''' The id argument is ignored. The header is a single agency name taken from the first
        ''' column of the first row, or an empty string when the procedure returns no rows.
        ''' </summary>
        Function ModifyHeader(id As Integer) As ActionResult

            Dim ds As DataSet
            Dim db As New DatabaseUtilities(CAREDataRepository.Entities.Connection)
            ds = db.ExecuteProcedureReturnDataSet("spFoodProgramEligibility_RetrieveHeaderData")
            ViewData("AgencyName") = If(ds.Tables(0).Rows.Count > 0, ds.Tables(0).Rows(0)(0), "")

            ' No model is passed to the view; the agency name reaches it only through ViewData.
            Return View("Header")

        End Function

        ''' <summary>
        ''' The id argument is unused. A blank AgencyName is stored as an empty string, and the
        ''' dataset returned by the procedure is discarded.
        ''' </summary>
        Function SaveHeader(ByVal id As Long, ByVal formData As FormCollection) As ActionResult

            Dim Params As New List(Of SqlParameter)
            Params.Add(New SqlParameter("@criAgencyName", DefaultIfEmpty(FixDataType(formData("AgencyName"), SqlDbType.VarChar), "")))

            Dim db As New DatabaseUtilities(CAREDataRepository.Entities.Connection)
            db.ExecuteProcedureReturnDataSet("spFoodProgramEligibility_ModifyHeaderData", Params.ToArray)

            Return View("Header")

        End Function

#End Region

    End Class
End Namespace
