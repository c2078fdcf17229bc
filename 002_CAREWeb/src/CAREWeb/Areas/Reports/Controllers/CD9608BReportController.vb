Imports System.Data.SqlClient

Imports Newtonsoft.Json
Imports CAREWeb.Utilities
Namespace CAREWeb.Areas.Reports.Controllers
''' <summary>
''' Report controller for the CD9608B summary. Header details are stored per division and edited
''' through ModifyHeader and SaveHeader. Both report actions read from srptCD9608.
''' </summary>
Public Class CD9608BReportController
  Inherits ReportController

  Private HeaderRepository As CAREData.CD9608BReportHeaderRepository

#Region "OnActionExecuting"

  ''' <summary>
  ''' Steps that need to take place before each action is invoked.
  ''' </summary>
  ''' <param name="filterContext"></param>
  ''' <remarks></remarks>
  Protected Overrides Sub OnActionExecuting(filterContext As System.Web.Mvc.ActionExecutingContext)
    MyBase.OnActionExecuting(filterContext)

    ' Every action here uses HeaderRepository, so it has to be set before the action runs.
    HeaderRepository = CAREDataRepository.CD9608BReportHeaderRepository
    ' Must be set before SetSecurityInformation, which runs the security checks for this object
    ' name.
    ObjectName = "CD9608BReport" ' used in security
    SetSecurityInformation()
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
      ' These validations are only registered in Index, so only the Index view gets them as
      ' client-side validations.
      Validator.Validations.Add(New CAREData.ModelValidation.Validations.ValidateNotEmptyListItem("DivisionID", "You must select a division."))
      Validator.Validations.Add(New CAREData.ModelValidation.Validations.ValidateDate("StartDate", "A valid start date is required."))
      Validator.Validations.Add(New CAREData.ModelValidation.Validations.ValidateDate("StopDate", "A valid stop date is required."))
      Validator.Validations.Add(New CAREData.ModelValidation.Validations.ValidateDateRange("StartDate", "StopDate", "Stop date must be on or after start date."))
      Validator.Validations.Add(New CAREData.ModelValidation.Validations.ValidateNotEmpty("StartDate", "You must enter a start date."))
      Validator.Validations.Add(New CAREData.ModelValidation.Validations.ValidateNotEmpty("StopDate", "You must enter a stop date."))
      ViewData("ClientSideValidations") = Validator.ClientSideValidations  ' send the validations to the client
      CAREDataRepository.CheckSecurityRightsReport()
      ' The date range defaults to the current fiscal year.
      ViewData("StartDate") = GetFiscalYearStartDate()
      ViewData("StopDate") = GetFiscalYearStopDate()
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

    ' DivisionID must be present and numeric, because CInt raises on an empty or non-numeric value
    ' before the criteria default of 0 can apply.
    Dim headerInfo As CAREData.CD9608BReportHeader = HeaderRepository.Find(CInt(form("DivisionID")))
    If IsNothing(headerInfo) Then
      ' A division with no saved header still gets a header object, so the report can be built.
      headerInfo = HeaderRepository.[New](CInt(form("DivisionID")))
    End If

    Dim listOfParams As New List(Of SqlClient.SqlParameter)
    ' These underscore-named values go to AdditionalParameters. They are kept apart from the
    ' stored procedure criteria in Parameters.
    listOfParams.Add(New SqlClient.SqlParameter("_VendorNumber", headerInfo.VendorNumber))
    listOfParams.Add(New SqlClient.SqlParameter("_AgencyContact", headerInfo.AgencyContact))
    listOfParams.Add(New SqlClient.SqlParameter("_AgencyName", headerInfo.AgencyName))
    listOfParams.Add(New SqlClient.SqlParameter("_TelephoneNumber", headerInfo.TelephoneNumber))
    AdditionalParameters = listOfParams.ToArray  ' Additional parameters to set

    Report = New CD9608BReport

    CriteriaData = form
    StoredProcedureName = "srptCD9608"
    Parameters = SetCriteria(form)

    ' file name
    FileName = "CD9608BReport"

    ' isExcelExport is a comma-separated list, and only its first value is used. A value of 1
    ' passes True as the third Preview argument and 2 omits it. Any other value matches neither
    ' branch.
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

  Function DetailReport(form As FormCollection) As ActionResult

    ' NOTE THIS CRITERIA IS DIFFERENT FROM REGULAR DISPLAY DUE TO IT USING A STORED PROCEDURE FOR SUBREPORT.
    ' IT REQUIRED ALL STORED PROCEDURE PARAMETERS TO BE PASSED IN.

    Dim criteria(8) As SqlClient.SqlParameter
    criteria(0) = New SqlClient.SqlParameter("@criDivisionID", DefaultIfEmpty(FixDataType(form("DivisionID"), SqlDbType.Int), 0))
    criteria(1) = New SqlClient.SqlParameter("@criSpecialistID", DefaultIfEmpty(FixDataType(form("SpecialistID"), SqlDbType.Int), 0))
    criteria(2) = New SqlClient.SqlParameter("@criStartDate", DefaultIfEmpty(FixDataType(form("StartDate"), SqlDbType.DateTime), DBNull.Value))
    criteria(3) = New SqlClient.SqlParameter("@criStopDate", DefaultIfEmpty(FixDataType(form("StopDate"), SqlDbType.DateTime), DBNull.Value))
    criteria(4) = New SqlClient.SqlParameter("@criExceptionalNeeds", 2)
    criteria(5) = New SqlClient.SqlParameter("@criReportFormat", 1)
    criteria(6) = New SqlClient.SqlParameter("@criLanguage", 0)
    criteria(7) = New SqlClient.SqlParameter("@criCopies", 1)
    criteria(8) = New SqlClient.SqlParameter("@criDetail", 1)

    Dim headerInfo As CAREData.CD9608BReportHeader = HeaderRepository.Find(CInt(form("DivisionID")))
    If IsNothing(headerInfo) Then
      headerInfo = HeaderRepository.[New](CInt(form("DivisionID")))
    End If

    Dim listOfParams As New List(Of SqlClient.SqlParameter)
    ' The vendor number comes from the division's saved header, as in DisplayReport.
    listOfParams.Add(New SqlClient.SqlParameter("_VendorNumber", headerInfo.VendorNumber))
    listOfParams.Add(New SqlClient.SqlParameter("_AgencyContact", headerInfo.AgencyContact))
    listOfParams.Add(New SqlClient.SqlParameter("_AgencyName", headerInfo.AgencyName))
    listOfParams.Add(New SqlClient.SqlParameter("_TelephoneNumber", headerInfo.TelephoneNumber))
    AdditionalParameters = listOfParams.ToArray

    Report = New CD9608B_DetailReport
    CriteriaData = form
    StoredProcedureName = "srptCD9608"
    Parameters = criteria

    ' file name
    FileName = "CD9608BReport"

    If Not form("isExcelExport") Is Nothing Then
      Dim exportParameters As String() = form("isExcelExport").ToString().Split(",")
      ' Any export value passes True as the third Preview argument, unlike DisplayReport, where 2
      ' omits it.
      Return Preview(True, CInt(exportParameters(0)), True)
    Else
      Return Preview()
    End If
  End Function

  ''' <summary>
  ''' Sets criteria parameters. Make sure values provided from form data are available. Otherwise default values are set.
  ''' </summary>
  ''' <param name="form"></param>
  ''' <returns></returns>
  ''' <remarks></remarks>
  Function SetCriteria(form As FormCollection) As SqlClient.SqlParameter()

    ' NOTE THIS CRITERIA IS DIFFERENT FROM REGULAR DISPLAY DUE TO IT USING A STORED PROCEDURE FOR SUBREPORT.
    ' IT REQUIRED ALL STORED PROCEDURE PARAMETERS TO BE PASSED IN.

    Dim criteria(7) As SqlClient.SqlParameter
    ' Empty DivisionID or SpecialistID becomes 0, and empty dates become DBNull. DetailReport
    ' repeats this list, so keep the two in step.
    criteria(0) = New SqlClient.SqlParameter("@criDivisionID", DefaultIfEmpty(FixDataType(form("DivisionID"), SqlDbType.Int), 0))
    criteria(1) = New SqlClient.SqlParameter("@criSpecialistID", DefaultIfEmpty(FixDataType(form("SpecialistID"), SqlDbType.Int), 0))
    criteria(2) = New SqlClient.SqlParameter("@criStartDate", DefaultIfEmpty(FixDataType(form("StartDate"), SqlDbType.DateTime), DBNull.Value))
    criteria(3) = New SqlClient.SqlParameter("@criStopDate", DefaultIfEmpty(FixDataType(form("StopDate"), SqlDbType.DateTime), DBNull.Value))
    ' Filters are fixed here: ExceptionalNeeds 2, ReportFormat 1, Language 0, Copies 1.
    ' CD9608Report takes them from the form instead.
    criteria(4) = New SqlClient.SqlParameter("@criExceptionalNeeds", 2)
    criteria(5) = New SqlClient.SqlParameter("@criReportFormat", 1)
    criteria(6) = New SqlClient.SqlParameter("@criLanguage", 0)
    criteria(7) = New SqlClient.SqlParameter("@criCopies", 1)
    Return criteria
  End Function

  ''' <summary>
  ''' Load header information and present information for modification.
  ''' </summary>
  ''' <param name="id">Division ID</param>
  ''' <returns></returns>
  ''' <remarks></remarks>
  Function ModifyHeader(id As Integer) As ActionResult

    Try
      Dim headerRecord = HeaderRepository.Find(id)

      If (IsNothing(headerRecord)) Then

        headerRecord = HeaderRepository.[New](id)

      End If

      Return View("Header", headerRecord)
    Catch ex As Exception
      ' Any lookup error shows an empty header with the error message.
      ViewData("ErrorSummary") = ex.Message
      Return View("Header", New CAREData.CD9608BReportHeader)
    End Try

  End Function

  ''' <summary>
  ''' Save report header.
  ''' </summary>
  ''' <param name="id"></param>
  ''' <param name="formData"></param>
  ''' <returns></returns>
  ''' <remarks></remarks>
  Function SaveHeader(id As Long, formData As FormCollection) As ActionResult
    ' Decides whether the record is passed to Create or Update below.
    Dim newRecord As Boolean = False
    Dim headerRecord As CAREData.CD9608BReportHeader

    ' to save the validation text
    Dim lstValidations As New List(Of CAREData.ModelValidation.ValidationBase)

    ' set the validations to a ViewData
    ViewData("ClientSideValidations") = lstValidations

    Try

      headerRecord = HeaderRepository.Find(id)

      If IsNothing(headerRecord) Then

        headerRecord = HeaderRepository.[New](id)

        newRecord = True

      End If
    Catch ex As CAREData.ModelValidation.ModelValidationException

      ProcessValidationErrors(ex, HeaderRepository) ' sets any validation errors and prepares them for display

      ' An empty header is returned so the view can still render after a failed lookup.
      Return View("Header", New CAREData.CD9608BReportHeader)
    Catch ex As Exception

      ViewData("ErrorSummary") = ex.Message

      Return View("Header", New CAREData.CD9608BReportHeader)
    End Try

    ' Nothing is saved when binding fails.
    If UpdateHeaderInformation(formData, headerRecord) Then

      Try
        If newRecord Then

          HeaderRepository.Create(headerRecord)

        Else
          HeaderRepository.Update(headerRecord)

        End If
        Return View("Header", headerRecord)
      Catch messageException As CAREData.ModelValidation.ModelValidationException

        ProcessValidationErrors(messageException, HeaderRepository) ' sets any validation errors and prepares them for display

        Return View("Header", headerRecord)
      Catch ex As Exception

        ViewData("ErrorSummary") = ex.Message

        Return View("Header", headerRecord)
      End Try
    Else
      ModelState.AddModelError("message", "There was an error updating the header information.  Please review the errors below.")

      Return View("Header", headerRecord)
    End If

  End Function

  ''' <summary>
  ''' Update the information on the Header. Try to update the model based on the form data information.
  ''' </summary>
  ''' <param name="formData">FormCollection</param>
  ''' <param name="headerRecord">Header record object</param>
  ''' <returns>True if successful in updating, False otherwise</returns>
  ''' <remarks></remarks>
  Private Function UpdateHeaderInformation(ByVal formData As FormCollection,
                                           ByRef headerRecord As CAREData.CD9608BReportHeader) As Boolean

    ' AgencyName is not listed, so it cannot be changed from the form. It keeps the value supplied
    ' by Find or New.
    Dim includeList As String() = {"VendorNumber", "AgencyContact", "TelephoneNumber"}

    ' Try updating model with form information.
    Return TryUpdateModel(headerRecord, includeList, formData.ToValueProvider)

  End Function


End Class
End Namespace
