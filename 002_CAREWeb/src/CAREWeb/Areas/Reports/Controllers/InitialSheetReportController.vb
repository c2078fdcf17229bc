' Serves the initial sheet report. Before each action it registers the criteria form's validation
' rules and gives their client-side form to the view. Index shows the criteria page once report
' rights are confirmed. DisplayReport turns the posted form into stored procedure parameters and
' fills the report, procedure name, parameters, criteria and file name on the inherited report
' controller. It then leaves rendering to the inherited Preview.
Imports CAREData.ModelValidation
Imports CAREData.ModelValidation.Validations

Namespace CAREWeb.Areas.Reports.Controllers
    Public Class InitialSheetReportController
        Inherits ReportController

        ''' <summary>
        ''' Runs before every action of this controller, so Index and DisplayReport both get the
        ''' same seven rules.
        ''' </summary>
        Protected Overrides Sub OnActionExecuting(filterContext As System.Web.Mvc.ActionExecutingContext)
            MyBase.OnActionExecuting(filterContext)

            Me.ObjectName = "InitialSheetReport"
            Me.SetSecurityInformation()

            Me.Validator.Validations.Add(New ValidateNotEmptyListItem("DivisionID", "You must select a division."))
            Me.Validator.Validations.Add(New ValidateInteger("ProviderID", "A valid provider ID is required."))
            Me.Validator.Validations.Add(New ValidateDate("StartDate", "A valid start date is required."))
            Me.Validator.Validations.Add(New ValidateDate("StopDate", "A valid stop date is required."))
            ' Compares the two date fields: a stop date one day before the start date fails, and
            ' equal dates pass.
            Me.Validator.Validations.Add(New ValidateDateRange("StartDate", "StopDate", "Stop date must be on or after start date."))
            Me.Validator.Validations.Add(New ValidateNotEmpty("StartDate", "You must enter a start date."))
            Me.Validator.Validations.Add(New ValidateNotEmpty("StopDate", "You must enter a stop date."))

            ' Read after every Add, so the rules handed to the view include all seven.
            Me.ViewData("ClientSideValidations") = Me.Validator.ClientSideValidations()
        End Sub

        Function Index() As System.Web.Mvc.ActionResult
            Try
                ' A ModelValidationException from the rights check sends the user to the Error
                ' view with its message instead of the criteria page.
                Me.CAREDataRepository.CheckSecurityRightsReport()

                Return MyBase.View()
            Catch validationEx As ModelValidationException
                Me.ProcessValidationErrors(validationEx, Me.CAREDataRepository)
                Me.DisplayNotice(validationEx.Message)
                Return MyBase.View("Error")
            End Try
        End Function

        Function DisplayReport(form As System.Web.Mvc.FormCollection) As System.Web.Mvc.ActionResult
            ' An upper bound of 6 gives seven slots, one for each stored procedure criterion.
            Dim parameters(6) As System.Data.SqlClient.SqlParameter

            ' Each value is converted to its SQL type and replaced when empty. Integers fall back
            ' to 0, so an unselected division or classroom is sent as 0, while dates fall back to
            ' DBNull.
            parameters(0) = New System.Data.SqlClient.SqlParameter("@criDivisionID", Global.CAREWeb.Utilities.DefaultIfEmpty(Global.CAREWeb.Utilities.FixDataType(form.Item("DivisionID"), SqlDbType.Int), 0))
            parameters(1) = New System.Data.SqlClient.SqlParameter("@criProviderID", Global.CAREWeb.Utilities.DefaultIfEmpty(Global.CAREWeb.Utilities.FixDataType(form.Item("ProviderID"), SqlDbType.Int), 0))
            parameters(2) = New System.Data.SqlClient.SqlParameter("@criAgencyOwnedCenter", Global.CAREWeb.Utilities.DefaultIfEmpty(Global.CAREWeb.Utilities.FixDataType(form.Item("AgencyOwnedCenter"), SqlDbType.Int), 0))
            parameters(3) = New System.Data.SqlClient.SqlParameter("@criClassroomID", Global.CAREWeb.Utilities.DefaultIfEmpty(Global.CAREWeb.Utilities.FixDataType(form.Item("ClassroomID"), SqlDbType.Int), 0))
            parameters(4) = New System.Data.SqlClient.SqlParameter("@criStartDate", Global.CAREWeb.Utilities.DefaultIfEmpty(Global.CAREWeb.Utilities.FixDataType(form.Item("StartDate"), SqlDbType.Date), DBNull.Value))
            parameters(5) = New System.Data.SqlClient.SqlParameter("@criStopDate", Global.CAREWeb.Utilities.DefaultIfEmpty(Global.CAREWeb.Utilities.FixDataType(form.Item("StopDate"), SqlDbType.Date), DBNull.Value))
            parameters(6) = New System.Data.SqlClient.SqlParameter("@criSortChild", Global.CAREWeb.Utilities.DefaultIfEmpty(Global.CAREWeb.Utilities.FixDataType(form.Item("SortChild"), SqlDbType.Int), 0))
            Me.Report = New Global.CAREWeb.InitialSheetReport()
            Me.CriteriaData = form
            Me.StoredProcedureName = "srptInitialSheet"
            Me.Parameters = parameters
            Me.FileName = "InitialSheetReport"

            ' isExcelExport may carry several comma-separated values, and only the first decides
            ' the branch. For example, "2,2" passes True, 2, False to Preview. Without the field,
            ' the report goes through Preview(False).
            If form.Item("isExcelExport") IsNot Nothing Then
                Dim data = form.Item("isExcelExport").ToString.Split(",")
                If data(0) = 1 Then
                    Return Me.Preview(True, data(0), True)
                ElseIf data(0) = 2 Then
                    Return Me.Preview(True, data(0), False)
                End If
            Else
                Return Me.Preview(False)
            End If
        End Function

    End Class
End Namespace
