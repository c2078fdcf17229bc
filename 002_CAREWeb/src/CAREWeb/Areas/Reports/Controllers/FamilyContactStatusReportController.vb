' Serves the family contact status report, filtered by family, division, specialist and referral
' dates and grouped by a chosen method. It is produced as either a detail or a summary.
' OnActionExecuting sets the object name, security information, validation rules and client
' scripts before each action, and Index checks report rights before showing the criteria view.
' DisplayReport builds the stored-procedure parameters and a separate display-only group name. The
' Summary checkbox decides both the format code sent to the procedure and which report class
' renders it. It then sets the inherited report state and calls Preview.
Imports System.Data.SqlClient
Imports System.Web.Mvc
Imports CAREData

Namespace CAREWeb.Areas.Reports.Controllers
    Public Class FamilyContactStatusReportController
        Inherits ReportController

        Protected Overrides Sub OnActionExecuting(filterContext As Web.Mvc.ActionExecutingContext)
            MyBase.OnActionExecuting(filterContext)

            ObjectName = "FamilyContactStatusReport"

            SetSecurityInformation()

            ' Set validation rules.
            Validator.Validations.Add(New ModelValidation.Validations.ValidateNotEmptyListItem("DivisionID", "You must select a division."))
            Validator.Validations.Add(New ModelValidation.Validations.ValidateInteger("FamilyID", "A valid family ID is required."))
            Validator.Validations.Add(New ModelValidation.Validations.ValidateDate("StartDate", "A valid referral start date is required."))
            Validator.Validations.Add(New ModelValidation.Validations.ValidateDate("StopDate", "A valid referral stop date is required."))
            ' The range rule compares StartDate and StopDate after each has been checked on its
            ' own as a date.
            Validator.Validations.Add(New ModelValidation.Validations.ValidateDateRange("StartDate", "StopDate",
                                                                                        "The ending referral date must be on or after the beginning referral date."))
            Validator.Validations.Add(New ModelValidation.Validations.ValidateNotEmptyListItem("GroupBy", "You must select a grouping method."))

            ' Write client side validation scripts for all adds and all edits.
            ViewData("ClientSideValidations") = Validator.ClientSideValidations()
        End Sub
        Function Index() As ActionResult
            Try
                ' Check user's security rights to view this screen.
                CAREDataRepository.CheckSecurityRightsReport()

                Return View()
            Catch ex As ModelValidation.ModelValidationException
                ProcessValidationErrors(ex, CAREDataRepository)
                DisplayNotice(ex.Message)
                Return View("Error")
            End Try
        End Function
        Function DisplayReport(ByVal form As FormCollection) As ActionResult
            Const ReportName As String = "srptFamilyContactStatus"

            ' Create the report parameters for excel and pdf
            Dim parms As New List(Of SqlParameter)
            ' IDs and GroupBy default to 0 and referral dates to DBNull when the field is empty
            ' after FixDataType converts it. The dates are read from ReferralDateFrom and
            ' ReferralDateTo.
            parms.Add(New SqlParameter("@criFamilyID", utilities.DefaultIfEmpty(utilities.FixDataType(form("FamilyID"), SqlDbType.Int), 0)))
            parms.Add(New SqlParameter("@criDivisionID", utilities.DefaultIfEmpty(utilities.FixDataType(form("DivisionID"), SqlDbType.Int), 0)))
            parms.Add(New SqlParameter("@criSpecialistID", utilities.DefaultIfEmpty(utilities.FixDataType(form("SpecialistID"), SqlDbType.Int), 0)))
            parms.Add(New SqlParameter("@criReferralDateFrom", utilities.DefaultIfEmpty(utilities.FixDataType(form("ReferralDateFrom"), SqlDbType.Date), DBNull.Value)))
            parms.Add(New SqlParameter("@criReferralDateTo", utilities.DefaultIfEmpty(utilities.FixDataType(form("ReferralDateTo"), SqlDbType.Date), DBNull.Value)))
            parms.Add(New SqlParameter("@criGroupBy", utilities.DefaultIfEmpty(utilities.FixDataType(form("GroupBy"), SqlDbType.Int), 0)))

            ' The one Summary flag sets both the format parameter and the report class below, so
            ' the two always agree.
            Dim summary As Boolean = utilities.GetCheckboxValue(form("Summary"))
            Dim reportFormat As Byte = 2
            If summary Then reportFormat = 1
            parms.Add(New SqlParameter("@criReportFormat", reportFormat)) ' 1 = Summary, 2 = Detail

            ' Create the additional parameters.
            Dim additionalParms As New List(Of SqlParameter)
            Dim groupByName As String = ""

            ' form("GroupBy") is a string compared with integer cases, so VB converts it first;
            ' "2" gives "Zip Code". Any value other than 0, 1 or 2 leaves groupByName empty.
            Select Case form("GroupBy")
                Case 0
                    groupByName = "No Grouping"
                Case 1
                    groupByName = "Specialist"
                Case 2
                    groupByName = "Zip Code"
            End Select

            ' The name has no @ prefix and is kept in AdditionalParameters, apart from the
            ' Parameters array given to the stored procedure.
            additionalParms.Add(New SqlParameter("_GroupByName", groupByName))

            ' Set up report parameters to preview.
            Report = New FamilyContactStatusReport()
            ' The detail report created just above is replaced by the summary class when Summary
            ' was checked, matching format code 1.
            If summary Then
                Report = New FamilyContactStatusReport_Summary()
            End If
            CriteriaData = form
            StoredProcedureName = ReportName
            Parameters = parms.ToArray()
            AdditionalParameters = additionalParms.ToArray()
            FileName = "FamilyContactStatusReport"

            ' Export to excel if requested else default to Preview()
            If form("isExcelExport") IsNot Nothing Then
                ' As elsewhere, only the first comma-separated value counts. A value of 1 gives a
                ' landscape Excel file and 2 gives a portrait one.
                Dim excelRequest As String() = form("isExcelExport").ToString().Split(",")
                Select Case CDbl(excelRequest(0))
                    Case 1
                        Return Preview(True, CInt(excelRequest(0)), True) ' Excel Landscape
                    Case 2
                        Return Preview(True, CInt(excelRequest(0)), False) ' Excel Portrait
                End Select
            Else
                ' No isExcelExport field: preview with Excel off.
                Return Preview(False, 0, False)
            End If

        End Function
    End Class
End Namespace
