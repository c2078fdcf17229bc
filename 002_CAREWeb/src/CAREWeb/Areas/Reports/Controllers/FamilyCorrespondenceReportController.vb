' Renders the family correspondence report for one family over a date range. OnActionExecuting
' sets the security information and registers the start and stop date validations, sending their
' client-side form to the view. Criteria checks report rights and passes the family id to its
' view. DisplayReport maps the posted family and dates to the srptFamilyNotes parameters, sets the
' inherited report fields and returns Preview, as an export when isExcelExport is posted.
Imports System.Web.Mvc
Imports CAREData
Imports CAREWeb.Utilities
Imports CAREData.ModelValidation
Imports CAREData.ModelValidation.Validations
Imports CAREWeb.Altova.RaptorXML
Imports System.Data.SqlClient

Namespace CAREWeb.Areas.Reports.Controllers
    Public Class FamilyCorrespondenceReportController
        Inherits ReportController

        Protected Overrides Sub OnActionExecuting(filterContext As System.Web.Mvc.ActionExecutingContext)
            MyBase.OnActionExecuting(filterContext)
            ObjectName = "FamilyCountReport"
            SetSecurityInformation()

            Validator.Validations.Add(New ValidateDate("StartDate", "A valid start date is required."))
            Validator.Validations.Add(New ValidateDate("StopDate", "A valid stop date is required."))
            Validator.Validations.Add(New ValidateDateRange("StartDate", "StopDate", "Stop date must be on or after start date."))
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

        ''' <summary>
        ''' Unlike Index, only the rights check sits inside the Try. Setting FamilyID and returning
        ''' the view happen after it, and a null id reaches the view unchanged.
        ''' </summary>
        Function Criteria(id As Integer?) As ActionResult
            Try
                CAREDataRepository.CheckSecurityRightsReport()
            Catch ex As ModelValidationException
                ProcessValidationErrors(ex, CAREDataRepository)
                DisplayNotice(ex.Message)
                Return View("Error")
            End Try

            ViewData("FamilyID") = id
            Return View()
        End Function

        Function DisplayReport(form As System.Web.Mvc.FormCollection) As ActionResult
            Dim reportParams As New List(Of SqlParameter)
            'Create report parameters
            reportParams.Add(New SqlParameter("@criFamilyID", DefaultIfEmpty(FixDataType(form("FamilyID"), FixtureOptions.Int64), 0)))
            ' Missing or empty dates fall back to DBNull.Value, so the procedure receives NULL. A
            ' missing family id falls back to 0.
            reportParams.Add(New SqlParameter("@criStartDate", DefaultIfEmpty(FixDataType(form("StartDate"), FixtureOptions.DateTime), DBNull.Value)))
            reportParams.Add(New SqlParameter("@criStopDate", DefaultIfEmpty(FixDataType(form("StopDate"), FixtureOptions.DateTime), DBNull.Value)))

            ' The list stays empty but is still assigned below, so AdditionalParameters is set to
            ' an empty array.
            Dim additionalParams As New List(Of SqlParameter)
            ''Create additional report parameters - these are used, but not passed to the stored procedures

            Report = New FamilyCorrespondenceReport
            CriteriaData = form
            StoredProcedureName = "srptFamilyNotes"
            Parameters = reportParams.ToArray
            AdditionalParameters = additionalParams.ToArray
            FileName = "FamilyCorrespondenceReport"

            ' For an export, the first comma-separated value of isExcelExport becomes the export
            ' type, and True is passed as the third argument for every type.
            If form("isExcelExport") IsNot Nothing Then
                Dim strings As String() = form("isExcelExport").ToString().Split(",")
                Return Preview(True, CInt(strings(0)), True)
            Else
                Return Preview()
            End If

        End Function

    End Class
End Namespace
