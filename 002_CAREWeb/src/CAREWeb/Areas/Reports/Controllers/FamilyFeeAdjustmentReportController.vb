' Runs the family fee adjustment reports. One shared method turns the posted form into the common
' stored procedure parameters, and two post actions use them to run either the exception report or
' the summary report. Each action fills the inherited report state, calls Preview, and uses the
' same FileName.
Imports System.Web.Mvc
Imports System.Data.SqlClient
Imports CAREData
Imports CAREWeb.Utilities

Namespace CAREWeb.Areas.Reports.Controllers
    Public Class FamilyFeeAdjustmentReportController
        Inherits ReportController

        ''' <summary>
        ''' Unlike the family count controller, no validation rules are registered in this override
        ''' before ViewData receives the client-side validations.
        ''' </summary>
        Protected Overrides Sub OnActionExecuting(filterContext As ActionExecutingContext)
            MyBase.OnActionExecuting(filterContext)

            ObjectName = "FamilyFeeAdjustmentUtilityForm"
            SetSecurityInformation()

            ViewData("ClientSideValidations") = Validator.ClientSideValidations()
        End Sub

        ' Set up the criteria
        Public Function SetCriteria(ByVal form As FormCollection) As List(Of SqlParameter)

            ' Shared by both actions so their filters match. IDs pass 0 and Variable passes 2 as
            ' the DefaultIfEmpty fallback, and dates pass DBNull.Value. @criUserID comes from the
            ' repository rather than from the form.
            Dim params As New List(Of SqlParameter) From {
                New SqlParameter("@criDivisionID", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("DivisionID"), 8), 0)),
                New SqlParameter("@criFamilyID", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("FamilyID"), 8), 0)),
                New SqlParameter("@criStartDate", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("StartDate"), 31), DBNull.Value)),
                New SqlParameter("@criStopDate", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("StopDate"), 31), DBNull.Value)),
                New SqlParameter("@criChildID", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("ChildID"), 8), 0)),
                New SqlParameter("@criProgramID", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("ProgramID"), 8), 0)),
                New SqlParameter("@criProgramGroupID", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("ProgramGroupID"), 8), 0)),
                New SqlParameter("@criSpecialistID", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("SpecialistID"), 8), 0)),
                New SqlParameter("@criProviderID", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("ProviderID"), 8), 0)),
                New SqlParameter("@criVariable", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("Variable"), 20), 2)),
                New SqlParameter("@criUserID", CAREDataRepository.UserID)
            }
            Return params
        End Function

        ' POST: /Report/Excpetion
        <HttpPost()> _
        Function PrintExceptionReport(ByVal form As FormCollection) As ActionResult

            ' The exception report sends the shared criteria unchanged, together with an empty
            ' AdditionalParameters array.
            Dim addParams As New List(Of SqlParameter)

            Report = New FamilyFeeAdjustmentReport_Exception()
            CriteriaData = form
            StoredProcedureName = "srptFamilyFeeAdjustmentException"
            Parameters = SetCriteria(form).ToArray
            AdditionalParameters = addParams.ToArray
            FileName = "FamilyFeeAdjustmentReport"

            Return Preview()
        End Function

        '
        ' POST: /Report/Display
        <HttpPost()> _
        Function DisplayReport(ByVal form As FormCollection) As ActionResult
            ' Starts from the shared criteria and appends @criInvoiceDate from the TransactionDate
            ' field, so only the summary procedure receives that parameter, with DBNull.Value as
            ' its fallback.
            Dim params As List(Of SqlParameter) = SetCriteria(form)

            params.Add(New SqlParameter("@criInvoiceDate", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("TransactionDate"), 4), DBNull.Value)))

            Dim addParams As New List(Of SqlParameter)

            Report = New FamilyFeeAdjustmentReport_Summary()
            CriteriaData = form
            StoredProcedureName = "srptFamilyFeeAdjustmentSummary"
            Parameters = params.ToArray
            AdditionalParameters = addParams.ToArray
            FileName = "FamilyFeeAdjustmentReport"

            Return Preview()
        End Function

    End Class
End Namespace
