' Produces the family fee payment receipt report as a preview. OnActionExecuting adds the
' transaction date rules, and Index checks report rights before showing the criteria form.
' DisplayReport turns the posted form into stored-procedure parameters. It picks a report layout
' and its procedure from the FamilyFeeReceiptFormat system option and hands everything to Preview
' through inherited properties.
Imports System.Web.Mvc
Imports CAREWeb.ReportModels
Imports CAREWeb.Utilities
Imports System.Data.SqlClient
Imports CAREData.ModelValidation
Imports CAREData.ModelValidation.Validations

Namespace CAREWeb.Areas.Reports.Controllers
    Public Class FamilyFeePaymentReceiptReportController
        Inherits ReportController


        ''' <summary>
        ''' Follows the same order as AgencyVoucherSummaryReportController: base call, objectName,
        ''' SetSecurityInformation, then rules. Only the transaction date pair is validated here, so
        ''' the IDs and ReferenceNo reach DisplayReport without a rule of their own.
        ''' </summary>
        Protected Overrides Sub OnActionExecuting(filterContext As ActionExecutingContext)
            MyBase.OnActionExecuting(filterContext)
            objectName = "FamilyFeePaymentReceipt"
            SetSecurityInformation()


            Validator.Validations.Add(New ValidateDate("TransactionStartDate", "A valid beginning transaction date is required."))
            Validator.Validations.Add(New ValidateDate("TransactionStopDate", "A valid ending transaction date is required."))
            Validator.Validations.Add(New ValidateDateRange("TransactionStartDate", "TransactionStopDate", "The ending transaction date must be on or after the beginning transaction date."))

            ViewData("ClientSideValidations") = validator.ClientSideValidations()

        End Sub

        Function Index() As ActionResult

            Try
                CAREDataRepository.CheckSecurityRightsReport()

                Return View()


            Catch ex As ModelValidationException
                ProcessValidationErrors(ex, CAREDataRepository)
                DisplayNotice(ex.Message)
                Return View("Error")
            End Try


        End Function

        Function DisplayReport(form As FormCollection) As ActionResult

            'Collect criteria for report
            Dim criteriaParameters As New List(Of SqlParameter)
            ' Integer criteria are given 0 and the transaction dates DBNull through
            ' DefaultIfEmpty. The dates go through DataTypes.Date rather than DataTypes.DateTime.
            criteriaParameters.Add(New SqlParameter("@criFamilyID", DefaultIfEmpty(FixDataType(CType(form("FamilyID"), String), DataTypes.Int), 0)))
            criteriaParameters.Add(New SqlParameter("@criReceiptID", DefaultIfEmpty(FixDataType(CType(form("ReceiptID"), String), DataTypes.Int), 0)))
            criteriaParameters.Add(New SqlParameter("@criDivisionID", DefaultIfEmpty(FixDataType(CType(form("DivisionID"), String), DataTypes.Int), 0)))
            criteriaParameters.Add(New SqlParameter("@criTransactionStartDate", DefaultIfEmpty(FixDataType(CType(form("TransactionStartDate"), String), DataTypes.Date), DBNull.Value)))
            criteriaParameters.Add(New SqlParameter("@criTransactionStopDate", DefaultIfEmpty(FixDataType(CType(form("TransactionStopDate"), String), DataTypes.Date), DBNull.Value)))
            criteriaParameters.Add(New SqlParameter("@criReferenceNo", ReplaceValue(FixDataType(CType(form("ReferenceNo"), String), DataTypes.Random), "", DBNull.Value)))
            criteriaParameters.Add(New SqlParameter("@criUserID", DefaultIfEmpty(FixDataType(CType(form("UserID"), String), DataTypes.Int), 0)))

            ' The option value is converted to Integer here, and the Select Case below uses it to
            ' choose the layout.
            Dim setting As Integer = CAREDataRepository.GetSystemOption("FamilyFeeReceiptFormat")

            ' Nothing is added to reportParameters, so AdditionalParameters ends up as an empty
            ' array.
            Dim reportParameters As New List(Of SqlParameter)

            CriteriaData = form

            ' The report class and the stored procedure must change together, since each layout
            ' reads the result set of its own procedure. 1 and any unknown value both use the
            ' MimeNo layout.
            Select Case setting
                Case 1
                    Report = New CashReceiptRegisterReport_Family_MimeNo()
                    StoredProcedureName = "srptFamilyFeePaymentReceipt"
                Case 2
                    Report = New CashReceiptRegisterReport_FENRONOR()
                    StoredProcedureName = "srptFamilyFeePaymentReceipt_FENRONOR"
                Case Else
                    Report = New CashReceiptRegisterReport_Family_MimeNo()
                    StoredProcedureName = "srptFamilyFeePaymentReceipt"
            End Select

            ' CriteriaData, Report, StoredProcedureName, Parameters, AdditionalParameters and
            ' FileName are all assigned before Preview is called.
            Parameters = criteriaParameters.ToArray
            AdditionalParameters = reportParameters.ToArray
            FileName = "FamilyFeePaymentReceiptReport"
            Return Preview(False, 0, False)
        End Function

    End Class
End Namespace
