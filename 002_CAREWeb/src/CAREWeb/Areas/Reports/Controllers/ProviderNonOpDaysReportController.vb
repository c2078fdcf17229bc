' Serves the provider non-operating days report. Before each action, OnActionExecuting registers
' the security name and date validations. Index and Criteria guard their views with rights checks,
' and DisplayReport maps the posted form to eight typed criteria plus one display flag. Those
' values are assigned to the inherited report properties before Preview is called.
Imports CAREData
Imports CAREData.ModelValidation
Imports System.Web.Mvc

Namespace CAREWeb.Areas.Reports.Controllers

    Public Class ProviderNonOpDaysReportController
        Inherits ReportController

        ''' <summary>
        ''' The object name ProviderLogForm is set before SetSecurityInformation.
        ''' ClientSideValidations is read after all three rules are added, so the page receives each
        ''' of them. Only the two dates are validated, even though DisplayReport reads eight
        ''' criteria.
        ''' </summary>
        Protected Overrides Sub OnActionExecuting(ByVal filterContext As System.Web.Mvc.ActionExecutingContext)
            MyBase.OnActionExecuting(filterContext)
            ObjectName = "ProviderLogForm"
            SetSecurityInformation()

            Validator.Validations.Add(New CAREData.ModelValidation.Validations.ValidateDate("StartDate", "A valid start date is required."))
            Validator.Validations.Add(New CAREData.ModelValidation.Validations.ValidateDate("StopDate", "A valid stop date is required."))
            Validator.Validations.Add(New CAREData.ModelValidation.Validations.ValidateDateRange("StartDate", "StopDate", "Stop date must be on or after start date."))

            ViewData("ClientSideValidations") = Validator.ClientSideValidations()
        End Sub

        ''' <summary>
        ''' A ModelValidationException from the report rights check becomes the Error view with its
        ''' message; other exceptions are not caught here.
        ''' </summary>
        Function Index() As ActionResult
            Try
                CAREDataRepository.CheckSecurityRightsReport()

                Return View()
            Catch ex As ModelValidation.ModelValidationException
                ProcessValidationErrors(ex, CAREDataRepository)
                DisplayNotice(ex.Message)
                Return View("Error")
            End Try
        End Function


        ''' <summary>
        ''' Checks rights with CheckSecurityRights, not the report variant, then passes ChildID and
        ''' ProviderId to the view through ViewData.
        ''' </summary>
        Function Criteria(ByVal ChildID As Integer, ByVal ProviderId As Integer) As ActionResult

            Try
                CAREDataRepository.CheckSecurityRights()
            Catch ex As ModelValidation.ModelValidationException
                ProcessValidationErrors(ex, CAREDataRepository)
                DisplayNotice(ex.Message)
                Return View("Error")
            End Try

            ViewData("ProviderID") = ProviderId
            ViewData("ChildID") = ChildID

            Return View()
        End Function

        Function DisplayReport(ByVal form As FormCollection) As ActionResult

            'create the Criteria parameters

            Dim criteriaParameters As New List(Of System.Data.SqlClient.SqlParameter)
            ' Each criterion goes through FixDataType and then DefaultIfEmpty. The IDs and TypeID
            ' fall back to 0 and the two dates to DBNull.Value, so a blank classroom field arrives
            ' as 0 rather than being left out of the list.
            criteriaParameters.Add(New System.Data.SqlClient.SqlParameter("@criProviderID", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("ProviderID"), DataType.Number), 0)))
            criteriaParameters.Add(New System.Data.SqlClient.SqlParameter("@criTypeID", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("TypeID"), DataType.Number), 0)))
            criteriaParameters.Add(New System.Data.SqlClient.SqlParameter("@criStartDate", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("StartDate"), DataType.DateTime), DBNull.Value)))
            criteriaParameters.Add(New System.Data.SqlClient.SqlParameter("@criStopDate", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("StopDate"), DataType.DateTime), DBNull.Value)))
            criteriaParameters.Add(New System.Data.SqlClient.SqlParameter("@criClassroomID", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("ClassroomID"), DataType.Number), 0)))
            criteriaParameters.Add(New System.Data.SqlClient.SqlParameter("@criDivisionID", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("DivisionID"), DataType.Number), 0)))
            criteriaParameters.Add(New System.Data.SqlClient.SqlParameter("@criProviderSpecialistID", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("ProviderSpecialistID"), DataType.Number), 0)))
            criteriaParameters.Add(New System.Data.SqlClient.SqlParameter("@criPaymentTechnicianID", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("PaymentTechnicianID"), DataType.Number), 0)))

            'Create the ADDITIONAL parameters
            Dim AdditionalParameters As New List(Of System.Data.SqlClient.SqlParameter)
            ' ProviderPageBreak is kept out of Parameters and gets no DefaultIfEmpty fallback, so
            ' whatever GetCheckboxValue returns is stored as is.
            AdditionalParameters.Add(New System.Data.SqlClient.SqlParameter("_ProviderPageBreak", Utilities.GetCheckboxValue(form("ProviderPageBreak"))))

            'Use these 4 parameters for all reports....
            Report = New ProviderNonOpDaysReport
            CriteriaData = form
            StoredProcedureName = "srptProviderNonOpDays"
            Parameters = criteriaParameters.ToArray()
            Me.AdditionalParameters = AdditionalParameters.ToArray()
            FileName = "ProviderNonOpDaysReport"

            ' Only the first comma-separated item of isExcelExport is passed on, together with two
            ' True flags; without the field the call is Preview(False, 0, False).
            If (form("isExcelExport") IsNot Nothing) Then
                Dim vals As String() = form("isExcelExport").ToString().Split(New Char() {","c})
                Return Preview(True, vals(0), True)
            Else
                Return Preview(False, 0, False)
            End If
        End Function
    End Class

End Namespace
