' Builds the ACF700 report from a division and a start/stop date range. Before each action the
' controller names its secured object, registers validation rules for the criteria fields and
' passes their client-side form to the view through ViewData. Index checks report rights and shows
' the criteria page. DisplayReport turns the posted form into three stored-procedure parameters,
' fills the report settings inherited from ReportController and hands off to Preview, either as a
' normal run or as an export.
#Region "Imports Statements"

Imports System.Web.Mvc
Imports CAREWeb.ModelValidation
Imports System.Web
Imports CAREWeb.ReportModels
Imports CAREData
Imports CAREData.ModelValidation
Imports CAREData.ModelValidation.Validations

#End Region

Namespace CAREWeb.Areas.Reports.Controllers
    Public Class ACF700ReportController
        Inherits ReportController

        Protected Overrides Sub OnActionExecuting(ByVal filterContext As System.Web.Mvc.ActionExecutingContext)

            MyBase.OnActionExecuting(filterContext)

            ObjectName = "ACF700Report"
            SetSecurityInformation()

            ' Rules are added on every action execution. The client-side snapshot taken below
            ' includes only the rules added before it, so any new rule must go above that
            ' assignment.
            Validator.Validations.Add(New ValidateNotEmptyListItem("DivisionID", "You must select a division."))
            Validator.Validations.Add(New ValidateDate("StartDate", "A valid start date is required."))
            Validator.Validations.Add(New ValidateDate("StopDate", "A valid stop date is required."))
            Validator.Validations.Add(New ValidateDateRange("StartDate", "StopDate", "Stop date must be on or after start date."))
            Validator.Validations.Add(New ValidateNotEmpty("StartDate", "You must enter a start date."))
            Validator.Validations.Add(New ValidateNotEmpty("StopDate", "You must enter a stop date."))

            ViewData("ClientSideValidations") = Validator.ClientSideValidations()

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

        Function DisplayReport(ByVal form As FormCollection) As ActionResult

            'Set Stored Procedure Parameters

            Dim sqlParams(2) As SqlClient.SqlParameter
            ' When the converted DivisionID is empty it is sent as 0. Empty dates are sent as
            ' DBNull.Value, which the procedure receives as SQL NULL.
            sqlParams(0) = New SqlClient.SqlParameter("@DivisionID", Global.CAREWeb.Utilities.DefaultIfEmpty(Global.CAREWeb.Utilities.FixDataType(form.Item("DivisionID"), SqlDbType.Int), 0))
            sqlParams(1) = New SqlClient.SqlParameter("@StartDate", Global.CAREWeb.Utilities.DefaultIfEmpty(Global.CAREWeb.Utilities.FixDataType(form.Item("StartDate"), SqlDbType.Date), DBNull.Value))
            sqlParams(2) = New SqlClient.SqlParameter("@StopDate", Global.CAREWeb.Utilities.DefaultIfEmpty(Global.CAREWeb.Utilities.FixDataType(form.Item("StopDate"), SqlDbType.Date), DBNull.Value))
            Report = New ACF700Report
            CriteriaData = form
            StoredProcedureName = "srptACF700"
            Parameters = sqlParams
            FileName = "ACF700Report"


            'If export then do export
            If form.Item("isExcelExport") IsNot Nothing Then
                ' FormCollection joins repeated field values with commas. A post of "2,2"
                ' therefore yields "2" as the first element, and that element alone decides the
                ' export mode.
                Dim value As String() = form.Item("isExcelExport").ToString().Split(",")

                ' The string is converted to a number and compared with 1 and 2. Mode 1 passes an
                ' extra True to Preview; mode 2 does not.
                If value(0) = 1 Then
                    Return Preview(True, value(0), True)
                ElseIf value(0) = 2 Then
                    Return Preview(True, value(0))
                End If

            Else
                'Run Report as normal
                Return Preview()
            End If

        End Function

    End Class
End Namespace
