Imports CAREData
Imports CAREData.ModelValidation
Imports CAREData.ModelValidation.Validations
Imports CAREWeb.CAREWeb.Areas.Reports.Models
Imports System.Web.Mvc

Namespace CAREWeb.Areas.Reports.Controllers
    ''' <summary>
    ''' Report page for a family's income calculation sheet; display and export go through the
    ''' Preview method of ReportController.
    ''' </summary>
    Public Class IncomeCalculationSheetReportController
        Inherits ReportController

        Private FamilyIncomeRepository As FamilyIncomeRepository

        ''' <summary>
        ''' Runs before every action, so each request gets its own repository and the IncomeFeeID
        ''' rule before the action body runs.
        ''' </summary>
        Protected Overrides Sub OnActionExecuting(filterContext As ActionExecutingContext)
            MyBase.OnActionExecuting(filterContext)
            ObjectName = "IncomeCalculatorForm"
            SetSecurityInformation()

            FamilyIncomeRepository = CareDataRepository.FamilyIncomeRepository()

            Validator.Validations.Add(New ValidateInteger("IncomeFeeID", "A valid income fee ID is required."))

            ViewData("ClientSideValidations") = Validator.ClientSideValidations()
        End Sub

        Function Index() As ActionResult
            Try
                CareDataRepository.CheckSecurityRightsReport()
                Return View()
            Catch mex As ModelValidationException
                ProcessValidationErrors(mex, CareDataRepository)
                DisplayNotice(mex.Message)
                Return View("Error")
            End Try
        End Function

        ''' <summary>
        ''' Initiates the Income Calculation Sheet report display based on user form selections.
        ''' </summary>
        Function DisplayReport(form As FormCollection) As ActionResult
            'Create array of stored procedure parameters
            Dim Parameters As SqlClient.SqlParameter() = New SqlClient.SqlParameter() {New SqlClient.SqlParameter("@criIncomeFeeID", DefaultIfEmpty(FixDataType(form("IncomeFeeID"), SqlDbType.Int), DBNull.Value))}

            'Create instance of correct report class
            Report = New IncomeCalculationSheetReport()

            'Assign properties needed to execute report stored procedure
            CriteriaData = form
            StoredProcedureName = "srptIncomeCalculationSheet_carenet"
            Me.Parameters = Parameters
            FileName = "IncomeCalculationSheetReport"

            'Display report
            If Not form("isExcelExport") Is Nothing Then
                ' isExcelExport is a comma-separated value and only its first item is read; for
                ' "2,abc" Preview gets 2. A non-numeric first item makes CInt throw.
                Dim args As String() = CStr(form("isExcelExport")).Split(","c)
                Return Preview(True, CInt(args(0)), True)
            Else
                Return Preview(False, 0, False)
            End If
        End Function
        ''' <summary>
        ''' Initiate PDF view of Income Calculation Sheet report for a given FamilyIncomeFeeHistory record.
        ''' </summary>
        ''' <param name="incomeFeeID">Primary key of FamilyIncomeFeeHistory record</param>
        Function DisplayReport2(incomeFeeID As Integer) As ActionResult
            ' The fee history record supplies the family and effective date used to look up the
            ' fee schedule.
            Dim incomeFeeHist As CAREData.FamilyIncomeFeeHistory = CareDataRepository.FamilyIncomeFeeHistoryRepository(0).Find(incomeFeeID)
            Dim feeScheduleID As Integer = CareDataRepository.FamilyIncomeFeeHistoryRepository(0).FamilyFeeScheduleDescription(incomeFeeHist.FamilyID, incomeFeeHist.FamilyFeeEffectiveDate)

            'Create array of stored procedure parameters
            Dim Parameters As SqlClient.SqlParameter() = New SqlClient.SqlParameter() {New SqlClient.SqlParameter("@criIncomeFeeID", DefaultIfEmpty(FixDataType(incomeFeeID, SqlDbType.Int), DBNull.Value)), New SqlClient.SqlParameter("@criFamilyFeeSchedule", DefaultIfEmpty(FixDataType(feeScheduleID, SqlDbType.Int), DBNull.Value))}

            'Create instance of correct report class
            Report = New IncomeCalculationSheetReport()

            'Assign properties needed to execute report stored procedure
            StoredProcedureName = "srptIncomeCalculationSheet_carenet"
            ' No CriteriaData is set here, because the ID comes as an action argument rather than
            ' from a posted form.
            Me.Parameters = Parameters
            ' Always previews with the same fixed arguments; unlike DisplayReport, there is no
            ' Excel branch.
            FileName = "IncomeCalculationSheetReport"

            'Display report
            Return Preview(True, 0, False)
        End Function

    End Class
End Namespace
