Imports System.Web.Mvc
Imports CAREData
Imports System.Data.SqlClient

Namespace CAREWeb.Areas.Reports.Controllers
    Partial Public Class WaivedFeeReportController

        Inherits ReportController

        ''' <summary>
        ''' Runs code before every action.
        ''' </summary>
        ''' <param name="filterContext"></param>
        ''' <remarks></remarks>
        Protected Overrides Sub OnActionExecuting(ByVal filterContext As System.Web.Mvc.ActionExecutingContext)

            ' Run the default behavior first.
            MyBase.OnActionExecuting(filterContext)

            ' Set object (for security control)
            ObjectName = "FamilyFeeListingReport"

            ' Set security rights
            SetSecurityInformation()

            ' Setup validation summary and validations for this report
            Validator.Validations.Add(New ModelValidation.Validations.ValidateNotEmptyListItem("DivisionID", "You must select a division."))
            Validator.Validations.Add(New ModelValidation.Validations.ValidateDate("StartDate", "A valid beginning effective date is required."))
            Validator.Validations.Add(New ModelValidation.Validations.ValidateDate("StopDate", "A valid ending effective date is required."))
            Validator.Validations.Add(New ModelValidation.Validations.ValidateDateRange("StartDate", "StopDate", "The ending effective date must be on or after the beginning effective date."))
            ' StartDate carries both a date rule and a not-empty rule. StopDate has only the date
            ' and range rules.
            Validator.Validations.Add(New ModelValidation.Validations.ValidateNotEmpty("StartDate", "You must enter a beginning effective date."))

            ' Set javascript validations used for client side validation
            ViewData("ClientSideValidations") = Validator.ClientSideValidations()

        End Sub

        ''' <summary>
        ''' Default view for report.
        ''' </summary>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Function Index() As ActionResult
            ' A ModelValidationException from the rights check becomes a notice on the Error view.
            Try
                ' Check security
                CAREDataRepository.CheckSecurityRightsReport()

                Return View()
            Catch ex As ModelValidation.ModelValidationException
                ' DAL - Add validations supplied by the DAL
                Me.ProcessValidationErrors(ex, CAREDataRepository)

                DisplayNotice(ex.Message)

                Return View("Error")
            End Try
        End Function

#Region " Report Methods "

        Function DisplayReport(ByVal form As FormCollection) As ActionResult

            ' Get parameters (items must match corresponding stored procedure input parameters)
            Dim prmDivisionID As New SqlParameter("@criDivisionID", DefaultIfEmpty(FixDataType(form("DivisionID"), SqlDbType.Int), 0))
            ' A blank program group is sent as 0, not null.
            Dim prmProgramGroupID As New SqlParameter("@criProgramGroupID", DefaultIfEmpty(FixDataType(form("ProgramGroupID"), SqlDbType.Int), 0))
            Dim prmStartDate As New SqlParameter("@criStartDate", DefaultIfEmpty(FixDataType(form("StartDate"), SqlDbType.Date), DBNull.Value))
            Dim prmStopDate As New SqlParameter("@criStopDate", DefaultIfEmpty(FixDataType(form("StopDate"), SqlDbType.Date), DBNull.Value))

            Dim additionalParams As New List(Of SqlParameter)
            ' These two flags are fixed for this report. Only _ShowCriteria comes from the form.
            additionalParams.Add(New SqlParameter("_ShowActiveChildren", True))
            additionalParams.Add(New SqlParameter("_ShowScheduleData", False))
            additionalParams.Add(New SqlParameter("_ShowCriteria", GetCheckboxValue(form("ShowCriteria"))))

            ' Set report name
            Report = New WaivedFeeReport()

            ' Set criteria data
            CriteriaData = form

            ' Set the stored procedure name
            StoredProcedureName = "srptWaivedFee"

            ' Set Timeout
            Timeout = 8400
            ' ExportReport sets the same Timeout and RunOnReportServer values, so change both
            ' actions together.
            RunOnReportServer = True

            ' Set parameters to be used by SP.
            Parameters = {prmDivisionID, prmProgramGroupID,
                prmStartDate, prmStopDate}
            AdditionalParameters = additionalParams.ToArray()

            ' Set report filename (for excel export)
            FileName = "WaivedFeeReport"

            If form("isExcelExport") IsNot Nothing Then
                Dim param = form("isExcelExport").ToString.Split(",")
                ' Only the first comma-separated value counts. Values 1 and 2 both export, and
                ' only 1 passes True as the third Preview argument.
                If param(0) = 1 Then

                    Return Preview(True, param(0), True)
                ElseIf param(0) = 2 Then
                    Return Preview(True, param(0))
                End If
            Else
                Return Preview()
            End If
        End Function

        ''' <summary>
        ''' Accepts posts only. It always exports with format 1 and no third Preview argument.
        ''' </summary>
        <AcceptVerbs(HttpVerbs.Post)>
        Function ExportReport(ByVal form As FormCollection) As ActionResult

            ' Get parameters (items must match corresponding stored procedure input parameters)
            Dim Parameters As New List(Of SqlParameter)
            ' These locals hide the inherited Parameters and AdditionalParameters properties, so
            ' the assignments below need Me. to reach the properties.
            Dim AdditionalParameters As New List(Of SqlParameter)
            ' Same four parameters in the same order as DisplayReport.
            Parameters.Add(New SqlParameter("@criDivisionID", DefaultIfEmpty(FixDataType(form("DivisionID"), SqlDbType.Int), 0)))
            Parameters.Add(New SqlParameter("@criProgramGroupID", DefaultIfEmpty(FixDataType(form("ProgramGroupID"), SqlDbType.Int), 0)))
            Parameters.Add(New SqlParameter("@criStartDate", DefaultIfEmpty(FixDataType(form("StartDate"), SqlDbType.Date), DBNull.Value)))
            Parameters.Add(New SqlParameter("@criStopDate", DefaultIfEmpty(FixDataType(form("StopDate"), SqlDbType.Date), DBNull.Value)))

            AdditionalParameters.Add(New SqlParameter("_ShowActiveChildren", True))
            AdditionalParameters.Add(New SqlParameter("_ShowScheduleData", False))
            AdditionalParameters.Add(New SqlParameter("_ShowCriteria", GetCheckboxValue(form("ShowCriteria"))))

            ' Set report name
            Report = New WaivedFeeReport()

            ' Set criteria data
            CriteriaData = form

            ' Set the stored procedure name
            StoredProcedureName = "srptWaivedFee"

            ' Set Timeout
            Timeout = 8400

            ' Set parameters to be used by SP.
            Me.Parameters = Parameters.ToArray()
            Me.AdditionalParameters = AdditionalParameters.ToArray()

            ' Set report filename (for excel export)
            FileName = "WaivedFeeReport"
            RunOnReportServer = True

            ' Action the report 
            Return Preview(True, 1)
        End Function

#End Region
    End Class

End Namespace
