Imports System.Data.SqlClient

Imports Newtonsoft.Json
Imports CAREWeb.Utilities
Namespace CAREWeb.Areas.Reports.Controllers
''' <summary>
''' Report controller for the CD9608 summary and its family mailing labels. It has no stored header
''' information.
''' </summary>
Public Class CD9608ReportController
  Inherits ReportController

#Region "OnActionExecuting"

  ''' <summary>
  ''' Steps that need to take place before each action is invoked.
  ''' </summary>
  ''' <param name="filterContext"></param>
  ''' <remarks></remarks>
  Protected Overrides Sub OnActionExecuting(filterContext As System.Web.Mvc.ActionExecutingContext)
    MyBase.OnActionExecuting(filterContext)

    ObjectName = "CD9608Report"  ' used in security
    SetSecurityInformation()

    ' These are registered before every action, so DisplayReport also adds them and every view
    ' gets ClientSideValidations.
    Validator.Validations.Add(New CAREData.ModelValidation.Validations.ValidateNotEmptyListItem("DivisionID", "You must select a division."))
    Validator.Validations.Add(New CAREData.ModelValidation.Validations.ValidateNotEmptyListItem("ExceptionalNeeds", "You must select an exceptional needs filter."))
    Validator.Validations.Add(New CAREData.ModelValidation.Validations.ValidateDate("StartDate", "A valid start date is required."))
    Validator.Validations.Add(New CAREData.ModelValidation.Validations.ValidateDate("StopDate", "A valid stop date is required."))
    Validator.Validations.Add(New CAREData.ModelValidation.Validations.ValidateDateRange("StartDate", "StopDate", "Stop date must be on or after start date."))
    Validator.Validations.Add(New CAREData.ModelValidation.Validations.ValidateNotEmpty("StartDate", "You must enter a start date."))
    Validator.Validations.Add(New CAREData.ModelValidation.Validations.ValidateNotEmpty("StopDate", "You must enter a stop date."))
    ViewData("ClientSideValidations") = Validator.ClientSideValidations  ' send the validations to the client
  End Sub

#End Region

#Region "Validations"

#End Region

#Region "Actions"

  ''' <summary>
  ''' Initialize by setting the division.
  ''' </summary>
  ''' <returns></returns>
  ''' <remarks></remarks>
  Function Index() As ActionResult
    Try
      CAREDataRepository.CheckSecurityRightsReport()
      Return View()
    Catch ex As CAREData.ModelValidation.ModelValidationException
      ProcessValidationErrors(ex, CAREDataRepository) ' sets any validation errors and prepares them for display

      Call DisplayNotice(ex.Message)
      Return View("Error")  ' Shows all the validation errors
    End Try
  End Function

#End Region

  ''' <summary>
  ''' Checks criteria parameters for required values. Also, sets parameters for the document.
  ''' </summary>
  ''' <returns></returns>
  ''' <remarks></remarks>
  Function DisplayReport(form As FormCollection) As ActionResult
    ' NOTE THIS CRITERIA IS DIFFERENT FROM REGULAR DISPLAY DUE TO IT USING A STORED PROCEDURE FOR SUBREPORT.
    ' IT REQUIRED ALL STORED PROCEDURE PARAMETERS TO BE PASSED IN.
    Dim criteria(7) As SqlClient.SqlParameter
    ' Same parameter names as the CD9608B criteria, but the filters come from the form, with
    ' defaults used when a value is empty.
    criteria(0) = New SqlClient.SqlParameter("@criDivisionID", DefaultIfEmpty(FixDataType(form("DivisionID"), SqlDbType.Int), 0))
    criteria(1) = New SqlClient.SqlParameter("@criSpecialistID", DefaultIfEmpty(FixDataType(form("SpecialistID"), SqlDbType.Int), 0))
    criteria(2) = New SqlClient.SqlParameter("@criStartDate", DefaultIfEmpty(FixDataType(form("StartDate"), SqlDbType.DateTime), DBNull.Value))
    criteria(3) = New SqlClient.SqlParameter("@criStopDate", DefaultIfEmpty(FixDataType(form("StopDate"), SqlDbType.DateTime), DBNull.Value))
    criteria(4) = New SqlClient.SqlParameter("@criExceptionalNeeds", DefaultIfEmpty(FixDataType(form("ExceptionalNeeds"), SqlDbType.Int), 2))
    ' An empty ReportFormat sends 2 to the procedure, and the Select below defaults to 2 as well.
    criteria(5) = New SqlClient.SqlParameter("@criReportFormat", DefaultIfEmpty(FixDataType(form("ReportFormat"), SqlDbType.Int), 2))
    criteria(6) = New SqlClient.SqlParameter("@criLanguage", DefaultIfEmpty(FixDataType(form("Language"), SqlDbType.Int), 0))
    criteria(7) = New SqlClient.SqlParameter("@criCopies", DefaultIfEmpty(FixDataType(form("NumberOfCopies"), SqlDbType.Int), 1))

    ' Only formats 2, 3 and 4 set Report and FileName; an empty format defaults to 2.
    Select Case DefaultIfEmpty(FixDataType(form("ReportFormat"), SqlDbType.Int), 2)
      Case 2, 3

        Report = New CD9608Report
        ' file name
        FileName = "CD9608Report"
      Case 4

        ' The labels use the same stored procedure and criteria as the report.
        Report = New MailingLabelReport_Family
        ' file name
        FileName = "CD9608MailingLabelsReport"
    End Select

    CriteriaData = form
    StoredProcedureName = "srptCD9608"
    Parameters = criteria


    ' Same export convention as CD9608B: 1 passes True as the third Preview argument, 2 omits it,
    ' and other values match neither branch.
    If Not form("isExcelExport") Is Nothing Then
      Dim exportParameters As String() = form("isExcelExport").ToString().Split(",")
      If exportParameters(0) = 1 Then
        Return Preview(True, CInt(exportParameters(0)), True)
      ElseIf exportParameters(0) = 2 Then
        Return Preview(True, CInt(exportParameters(0)))
      End If
    Else
      Return Preview()
    End If

  End Function

End Class
End Namespace
