' Builds the family intake report. OnActionExecuting creates a private repository for the
' signed-in user, sets the security object, registers the date checks and publishes their
' client-side form. Criteria then uses that repository to list intake transaction types, and
' DisplayReport converts the posted criteria into stored procedure parameters before calling
' Preview. The private repository is only assigned in OnActionExecuting, so Criteria depends on
' that hook having run first.
Namespace CAREWeb.Areas.Reports.Controllers
    Public Class FamilyIntakeReportController
        Inherits ReportController


        ''' <summary>
        ''' Separate from the inherited CAREDataRepository that Index uses; it is built per request
        ''' from _CAREContext and the user name.
        ''' </summary>
        Private _CAREDataRepository As CAREData.CAREDataRepository

        Protected Overrides Sub OnActionExecuting(filterContext As System.Web.Mvc.ActionExecutingContext)
            MyBase.OnActionExecuting(filterContext)
            _CAREDataRepository = New CAREData.CAREDataRepository(_CAREContext, HttpContext.User.Identity.Name)
            ObjectName = "FamilyIntakeForm"
            SetSecurityInformation()

            ' The date rules are added before ClientSideValidations is read, so both rules reach
            ' the view's client-side checks.
            Validator.Validations.Add(New CAREData.ModelValidation.Validations.ValidateDate("IntakeDate", "A valid Intake date is required."))
            Validator.Validations.Add(New CAREData.ModelValidation.Validations.ValidateDate("AuthorizationDueDate", "A valid Authorization Due Date is required."))

            ViewData("ClientSideValidations") = Validator.ClientSideValidations()
        End Sub

        Function Index() As ActionResult
            Try
                CAREDataRepository.CheckSecurityRightsReport()
                Return View()
            Catch ex As CAREData.ModelValidation.ModelValidationException
                ProcessValidationErrors(ex, CAREDataRepository)
                DisplayNotice(ex.Message)
                Return View("Error")
            End Try
        End Function

        ''' <summary>
        ''' id is Nothing when the request carries none, and it is passed through unchanged as
        ''' FamilyID.
        ''' </summary>
        Function Criteria(id As Integer?) As ActionResult
            ViewData("TransactionTypes") = _CAREDataRepository.TransactionType_Intake()
            ViewData("FamilyID") = id
            Return View()
        End Function

        Function DisplayReport(form As FormCollection) As ActionResult
            Dim parameter As New List(Of SqlClient.SqlParameter)
            ' The ID filters get 0 as their empty default and the two dates get DBNull.Value,
            ' while the checkboxes go through GetCheckboxValue.
            parameter.Add(New SqlClient.SqlParameter("@criProviderID", DefaultIfEmpty(FixDataType(form("ProviderID"), SqlDbType.Int), 0)))
            parameter.Add(New SqlClient.SqlParameter("@criFamilyID", DefaultIfEmpty(FixDataType(form("FamilyID"), SqlDbType.Int), 0)))
            parameter.Add(New SqlClient.SqlParameter("@criIntakeTransactionTypeID", DefaultIfEmpty(FixDataType(form("TransactionTypeID"), SqlDbType.Int), 0)))
            parameter.Add(New SqlClient.SqlParameter("@criTrustlinePending", GetCheckboxValue(form("TrustlinePending"))))
            parameter.Add(New SqlClient.SqlParameter("@criCalLearnCase", GetCheckboxValue(form("CalLearnCase"))))
            parameter.Add(New SqlClient.SqlParameter("@criIntakeDate", DefaultIfEmpty(FixDataType(form("IntakeDate"), SqlDbType.Date), DBNull.Value)))
            parameter.Add(New SqlClient.SqlParameter("@criAuthorizationDueDate", DefaultIfEmpty(FixDataType(form("AuthorizationDueDate"), SqlDbType.Date), DBNull.Value)))

            Dim additionalParameter As New List(Of SqlClient.SqlParameter)

            Report = New FamilyIntakeReport
            CriteriaData = form
            StoredProcedureName = "srptFamilyIntake"
            Parameters = parameter.ToArray
            AdditionalParameters = additionalParameter.ToArray
            FileName = "FamilyIntakeReport"
            ' Same Excel branch as the setup listings: only the first comma-separated
            ' isExcelExport value is used.
            If form("isExcelExport") IsNot Nothing Then
                Dim isExcel As String() = form("isExcelExport").ToString().Split(","c)
                Return Preview(True, CInt(isExcel(0)), True)
            Else
                Return Preview()
            End If
        End Function

    End Class
End Namespace
