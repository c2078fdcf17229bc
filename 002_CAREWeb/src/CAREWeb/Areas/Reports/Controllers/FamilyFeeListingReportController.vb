' Serves the family fee listing report through the inherited ReportController flow.
' OnActionExecuting sets ObjectName, calls SetSecurityInformation and registers the criteria
' rules, which are then exposed to the view. Index gates the criteria form on report rights.
' DisplayReport and ExportReport both fill the same inherited state (Report, CriteriaData,
' StoredProcedureName, Timeout, RunOnReportServer, Parameters, AdditionalParameters, FileName) for
' srptFamilyFeeListing and then call Preview. DisplayReport lets isExcelExport choose the mode,
' while ExportReport, which accepts POST only, always exports with mode 1.
Imports CAREData
Imports System.Data.SqlClient
Imports System.Web.Mvc
Imports CAREData.ModelValidation
Imports CAREData.ModelValidation.Validations

Namespace CAREWeb.Areas.Reports.Controllers
    Public Class FamilyFeeListingReportController
        Inherits ReportController

        ''' <summary>
        ''' Set up again on every request. StartDate carries both a date rule and a not-empty rule,
        ''' whereas StopDate carries only its date rule and the shared range rule.
        ''' </summary>
        Protected Overrides Sub OnActionExecuting(ByVal filterContext As System.Web.Mvc.ActionExecutingContext)
            MyBase.OnActionExecuting(filterContext)
            ObjectName = "FamilyFeeListingReport"


            SetSecurityInformation()

            Validator.Validations.Add(New ValidateNotEmptyListItem("DivisionID", "You must select a division."))
            Validator.Validations.Add(New ValidateInteger("ProviderID", "A valid provider ID is required."))
            Validator.Validations.Add(New ValidateDate("StartDate", "A valid beginning effective date is required."))
            Validator.Validations.Add(New ValidateDate("StopDate", "A valid ending effective date is required."))
            Validator.Validations.Add(New ValidateDateRange("StartDate", "StopDate", "The ending effective date must be on or after the beginning effective date."))
            Validator.Validations.Add(New ValidateNotEmpty("StartDate", "You must enter a beginning effective date."))

            ViewData("ClientSideValidations") = Validator.ClientSideValidations()

        End Sub

        Function Index() As ActionResult

            Try
                ' A ModelValidationException from the rights check is recorded, shown as a notice
                ' and answered with the Error view instead of the criteria form.
                CAREDataRepository.CheckSecurityRightsReport()

                Return View()
            Catch ex As ModelValidationException
                ProcessValidationErrors(ex, CAREDataRepository)
                DisplayNotice(ex.Message)
                Return View("Error")
            End Try
        End Function 'Index()

        ''' <summary>
        ''' Builds fifteen stored procedure parameters plus three report-side values, then lets the
        ''' isExcelExport field choose between an export Preview and a plain Preview().
        ''' </summary>
        Function DisplayReport(ByVal form As FormCollection) As ActionResult

            Dim sqlParameters As New List(Of SqlParameter)
            Dim sqlAdditionalParameters As New List(Of SqlParameter)
            ' Every ID here falls back to 0 after FixDataType and DefaultIfEmpty; only the two
            ' dates fall back to DBNull.Value.
            sqlParameters.Add(New SqlParameter("@criDivisionID", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("DivisionID"), DataType.Int), 0)))
            sqlParameters.Add(New SqlParameter("@criSpecialistID", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("SpecialistID"), DataType.Int), 0)))
            sqlParameters.Add(New SqlParameter("@criProgramID", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("ProgramID"), DataType.Int), 0)))
            sqlParameters.Add(New SqlParameter("@criProgramGroupID", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("ProgramGroupID"), DataType.Int), 0)))
            sqlParameters.Add(New SqlParameter("@criProviderID", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("ProviderID"), DataType.Int), 0)))
            sqlParameters.Add(New SqlParameter("@criClassroomID", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("ClassroomID"), DataType.Int), 0)))
            sqlParameters.Add(New SqlParameter("@criStartDate", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("StartDate"), DataType.Date), DBNull.Value)))
            sqlParameters.Add(New SqlParameter("@criStopDate", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("StopDate"), DataType.Date), DBNull.Value)))
            ' FamilyFeeBillingStatus and FamilyStatusID are both converted as Boolean, each with a
            ' fallback of 0.
            sqlParameters.Add(New SqlParameter("@criBilledStatus", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("FamilyFeeBillingStatus"), DataType.Boolean), 0)))
            sqlParameters.Add(New SqlParameter("@criFamilyStatusID", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("FamilyStatusID"), DataType.Boolean), 0)))
            ' The five checkboxes are read through GetCheckboxValue, with no fallback supplied.
            sqlParameters.Add(New SqlParameter("@criShowActiveChildren", Utilities.GetCheckboxValue(form("ShowActiveChildren"))))
            sqlParameters.Add(New SqlParameter("@criShowScheduleData", Utilities.GetCheckboxValue(form("ShowScheduleData"))))
            sqlParameters.Add(New SqlParameter("@criShowCriteria", Utilities.GetCheckboxValue(form("ShowCriteria"))))
            sqlParameters.Add(New SqlParameter("@criExcludeLOA", Utilities.GetCheckboxValue(form("ExcludeLOA"))))
            sqlParameters.Add(New SqlParameter("@criIncludeWaivedFee", Utilities.GetCheckboxValue(form("IncludeWaivedFee"))))

            ' The same three display checkboxes are also stored under underscore-prefixed names in
            ' AdditionalParameters. That list is kept apart from Parameters, which holds only the
            ' stored procedure arguments.
            sqlAdditionalParameters.Add(New SqlParameter("_ShowActiveChildren", Utilities.GetCheckboxValue(form("ShowActiveChildren"))))
            sqlAdditionalParameters.Add(New SqlParameter("_ShowScheduleData", Utilities.GetCheckboxValue(form("ShowScheduleData"))))
            sqlAdditionalParameters.Add(New SqlParameter("_ShowCriteria", Utilities.GetCheckboxValue(form("ShowCriteria"))))

            ' Create a Report object (compiled from the .rpx file created in the designer. 
            ' This Report object will be used to create the ReportExport object
            Report = New FamilyFeeListingReport
            ' The raw form is kept so the base class also holds the criteria exactly as submitted.
            CriteriaData = form
            StoredProcedureName = "srptFamilyFeeListing"
            ' The same Timeout of 8400 and RunOnReportServer flag are set in ExportReport, so both
            ' paths run the procedure with matching settings.
            Timeout = 8400
            RunOnReportServer = True

            ' Pass all stored procedure parameters. 

            Parameters = sqlParameters.ToArray()
            AdditionalParameters = sqlAdditionalParameters.ToArray()
            FileName = "FamilyFeeListingReport"
            ' Only the first comma-separated value of isExcelExport counts: "1" gives
            ' Preview(True, 1, True), "2" gives Preview(True, 2, False), and an absent field gives
            ' Preview().
            If (form("isExcelExport") IsNot Nothing) Then
                Dim tmp As String = form("isExcelExport").ToString()
                Dim tmpArray As String() = tmp.Split(","c)

                If tmpArray(0) = 1 Then '"1" means export to excel
                    Return Preview(True, CInt(tmpArray(0)), True)
                ElseIf tmpArray(0) = 2 Then '"2" means export to negative excel
                    Return Preview(True, CInt(tmpArray(0)), False)
                End If
            Else
                Return Preview()
            End If

        End Function

        ''' <summary>
        ''' Accepts POST only and builds nine stored procedure parameters, the DisplayReport list
        ''' without FamilyStatusID and the five checkbox parameters. The three display flags still
        ''' go into AdditionalParameters under the same names.
        ''' </summary>
        <AcceptVerbs(HttpVerbs.Post)>
        Function ExportReport(ByVal form As FormCollection) As ActionResult

            Dim sqlParameters As New List(Of SqlParameter)
            Dim sqlAdditionalParameters As New List(Of SqlParameter)
            sqlParameters.Add(New SqlParameter("@criDivisionID", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("DivisionID"), DataType.Int), 0)))
            sqlParameters.Add(New SqlParameter("@criSpecialistID", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("SpecialistID"), DataType.Int), 0)))
            sqlParameters.Add(New SqlParameter("@criProgramID", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("ProgramID"), DataType.Int), 0)))
            sqlParameters.Add(New SqlParameter("@criProgramGroupID", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("ProgramGroupID"), DataType.Int), 0)))
            sqlParameters.Add(New SqlParameter("@criProviderID", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("ProviderID"), DataType.Int), 0)))
            sqlParameters.Add(New SqlParameter("@criClassroomID", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("ClassroomID"), DataType.Int), 0)))
            sqlParameters.Add(New SqlParameter("@criStartDate", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("StartDate"), DataType.Date), DBNull.Value)))
            sqlParameters.Add(New SqlParameter("@criStopDate", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("StopDate"), DataType.Date), DBNull.Value)))
            sqlParameters.Add(New SqlParameter("@criBilledStatus", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("FamilyFeeBillingStatus"), DataType.Boolean), 0)))
            sqlAdditionalParameters.Add(New SqlParameter("_ShowActiveChildren", Utilities.GetCheckboxValue(form("ShowActiveChildren"))))
            sqlAdditionalParameters.Add(New SqlParameter("_ShowScheduleData", Utilities.GetCheckboxValue(form("ShowScheduleData"))))
            sqlAdditionalParameters.Add(New SqlParameter("_ShowCriteria", Utilities.GetCheckboxValue(form("ShowCriteria"))))

            ' The same report class, procedure, timeout, file name and report-server flag as
            ' DisplayReport, so only the parameter lists differ between the two paths.
            Report = New FamilyFeeListingReport
            CriteriaData = form
            StoredProcedureName = "srptFamilyFeeListing"
            Timeout = 8400
            Parameters = sqlParameters.ToArray()
            AdditionalParameters = sqlAdditionalParameters.ToArray()
            FileName = "FamilyFeeListingReport"
            RunOnReportServer = True

            ' Always exports with mode 1 through the two-argument Preview call, without the third
            ' argument that DisplayReport passes.
            Return Preview(True, 1)

        End Function


    End Class
End Namespace
