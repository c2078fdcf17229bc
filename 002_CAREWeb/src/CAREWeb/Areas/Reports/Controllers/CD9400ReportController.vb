Imports System.Web.Mvc
Imports CAREWeb.CAREWeb.Areas.Reports.Models
Imports CAREData.CAREDataRepository
Imports System.Data.SqlClient

Namespace CAREWeb.Areas.Reports.Controllers
''' <summary>
''' Monthly provider attendance report, with a per-division header record for agency name and site
''' that users can edit through ModifyHeader and SaveHeader.
''' </summary>
Public Class CD9400ReportController
    Inherits ReportController


    ' setup the report header class that will be populated with the correct information
    Dim HeaderRepository As CAREData.CD9400ReportHeaderRepository

#Region " Helper Procedures "

    ''' <summary>
    ''' Do some additional processing before the action, setup
    ''' any necessary properties
    ''' </summary>
    ''' <param name="filterContext">The request context</param>
    ''' <remarks></remarks>
    Protected Overrides Sub OnActionExecuting(ByVal filterContext As System.Web.Mvc.ActionExecutingContext)
        MyBase.OnActionExecuting(filterContext)

        ' Every action here uses HeaderRepository, so it must be set before any action runs.
        HeaderRepository = CAREDataRepository.CD9400ReportHeaderRepository()

        ' Set the object name for use by the interface when applying column formatting
        Me.ObjectName = "CD9400Report"

        ' Set the read and write security for this report
        Me.SetSecurityInformation()

        ' set up the validations for processing
        Me.Validator.Validations.Add(New CAREData.ModelValidation.Validations.ValidateNotEmptyListItem("DivisionID", "You must select a division."))
        Me.Validator.Validations.Add(New CAREData.ModelValidation.Validations.ValidateInteger("ProviderID", "A valid provider ID is required."))
        ' Month and Year must both be present, because SetCriteria passes them straight to CInt.
        Me.Validator.Validations.Add(New CAREData.ModelValidation.Validations.ValidateNotEmptyListItem("Month", "You must select a month."))
        Me.Validator.Validations.Add(New CAREData.ModelValidation.Validations.ValidateNotEmptyListItem("Year", "You must select a year."))
        Me.Validator.Validations.Add(New CAREData.ModelValidation.Validations.ValidateNotEmptyListItem("AgencyOwnedCenter", "You must select an agency owned center filter."))

        ' setup client-side validations
        ViewData("ClientSideValidations") = Validator.ClientSideValidations()

    End Sub

    ''' <summary>
    ''' display the selection criteria for the CD9400 report
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Function Index() As ActionResult

        Try
            ' A ModelValidationException raised here shows the error view instead of the criteria
            ' page.
            CAREDataRepository.CheckSecurityRightsReport()

            Return View()

        Catch ex As CAREData.ModelValidation.ModelValidationException

            ' process the validation errors
            ProcessValidationErrors(ex, CAREDataRepository)
            ' display the error view showing the validation messages
            DisplayNotice(ex.Message)

            Return View("Error")
        End Try

    End Function


    ''' <summary>
    ''' Display the report to the user based on the criteria provided on the form selection page.  As each object is
    ''' created in the report (a detail line, a header, a footer, etc) the event will be processed.
    ''' </summary>
    ''' <param name="form">Contains collection of form items from the selection page</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Function DisplayReport(ByVal form As FormCollection) As ActionResult

        ' set the report object to the ActiveReport object to use
        Me.Report = New CD9400Report_Large()

        ' create the header
        Dim cdRep = HeaderRepository.Find(form("DivisionID"))
        ' A division with no stored header gets one from New for this run. Nothing in this action
        ' saves it.
        If IsNothing(cdRep) Then
            cdRep = HeaderRepository.[New](form("DivisionID"))
        End If

        'Get Site Name from provider table.
        Dim Site As String = ""

        ' When the provider has a name, it replaces the header's Site. With no provider, or one
        ' with no name, the header value is used.
        If form("ProviderID") IsNot Nothing And form("ProviderID") <> "" Then

            'Applicable Providers are any with an OrgName. We don't need to worry about Status
            Dim providerID As Integer = form("ProviderID")
            Dim provider = CAREDataRepository.Entities.Providers.FirstOrDefault(Function(e) e.ID = providerID)
            'Use provider from Provider table if available. Otherwise use Header value or empty
            Site = If(provider?.Name, "")

        End If

        ' setup the additional parameters
        Dim addl As New List(Of SqlParameter)
        addl.Add(New SqlParameter("_Agency", cdRep.AgencyName))
        ' An empty provider name falls back to the Site saved in the division header.
        addl.Add(New SqlParameter("_Site", If(Site = "", cdRep.Site, Site)))
        addl.Add(New SqlParameter("_DisplayDaysOfAtt", Utilities.GetCheckboxValue(form("DaysOfAttendanceTotal"))))

        'setup fields needed by Server Side Reporting for use by SSR section below
        CriteriaData = form
        ' set the stored procedure to execute
        Me.StoredProcedureName = "srptCD9400"
        Me.Timeout = 5000
        Me.RunOnReportServer = True
        ' The month criteria come from Year and Month, which the validations require.
        Me.Parameters = SetCriteria(form)
        Me.AdditionalParameters = addl.ToArray()

        ' set the filename to send to the browser
        Me.FileName = "CD9400Report"

        ' run the report , check if isExcelExport in the form values
        If (form("isExcelExport") IsNot Nothing) Then
            'Export Report values are separated by comma.
            'First Value is Excel Export, Second is User decided LinesPerPage, Third is boolean based on radio button AllInOneFile
            Dim exportReportFormats = form("isExcelExport").ToString().Split(",")
            ' Only the first comma-separated value is read. A value of 1 sends True as the third
            ' Preview argument, and 2 sends False.
            If (exportReportFormats(0) = 1) Then
                Return Preview(True, exportReportFormats(0), True)
            ElseIf (exportReportFormats(0) = 2) Then
                ' Any other first value matches neither branch and reaches End Function, so the
                ' action returns Nothing.
                Return Preview(True, exportReportFormats(0), False)
            End If
        Else
            ' A form without an isExcelExport field gets the normal preview.
            Return Preview()
        End If

    End Function

    ''' <summary>
    ''' Setup the selection criteria for the adhoc data retrieval
    ''' </summary>
    ''' <param name="form">The form collection passed from the user with the specific selection criteria</param>
    ''' <returns>A structure containing all criteria</returns>
    Function SetCriteria(ByVal form As FormCollection) As SqlParameter()

        ' The range covers the whole selected month. Month 2 runs from the 1st of February to
        ' LastDayOfMonth of that date in the chosen year. @criLatchkey is always 0.
        Return New SqlParameter() {New SqlParameter("@criStartDate", DateSerial(CInt(form("Year")), CInt(form("Month")), 1)),
                                   New SqlParameter("@criStopDate", Utilities.LastDayOfMonth(DateSerial(CInt(form("Year")), CInt(form("Month")), 1))),
                                   New SqlParameter("@criDivisionID", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("DivisionID"), Utilities.GetTypeCode.Int64), 0)),
                                   New SqlParameter("@criAgencyOwnedCenter", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("AgencyOwnedCenter"), Utilities.GetTypeCode.Int64), 0)),
                                   New SqlParameter("@criProgramGroupID", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("ProgramGroupID"), Utilities.GetTypeCode.Int64), 0)),
                                   New SqlParameter("@criProgramID", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("ProgramID"), Utilities.GetTypeCode.Int64), 0)),
                                   New SqlParameter("@criProviderID", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("ProviderID"), Utilities.GetTypeCode.Int64), 0)),
                                   New SqlParameter("@criClassroomID", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("ClassroomID"), Utilities.GetTypeCode.Int64), 0)),
                                   New SqlParameter("@criLatchkey", 0),
                                   New SqlParameter("@criDataSource", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("DataSource"), Utilities.GetTypeCode.Int64), 0))
                                  }

    End Function

#End Region

#Region " Header Procedures "

    ''' <summary>
    ''' Show the header data to the user.
    ''' </summary>
    ''' <param name="id">The unique identifier associated with the header record</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Function ModifyHeader(ByVal id As Integer) As ActionResult

        ' The id is the division ID, the same key DisplayReport uses to find the header.
        Try
            Dim cdRep = HeaderRepository.Find(id)
            If IsNothing(cdRep) Then
                cdRep = HeaderRepository.[New](id)
            End If
            Return View("Header", cdRep)

        Catch ex As Exception
            ' Any failure shows the error view rather than the header page.
            DisplayNotice(ex.Message)
            Return View("Error")

        End Try

    End Function


    ''' <summary>
    ''' Process the form contents when a form is saved
    ''' </summary>
    ''' <param name="id">The primary key associated with the record</param>
    ''' <param name="formData">The collection of objects to save</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Function SaveHeader(ByVal id As Long, ByVal formData As FormCollection) As ActionResult
        'By default, we assume that the record we're updating already
        'exists.  If not, we'll change this to TRUE later
        Dim isNew As Boolean = False

        ' setup the validations for processing 
        Dim l As New List(Of CAREData.ModelValidation.ValidationBase)
        ' setup client-side validations
        ViewData("ClientSideValidations") = l

        ' obtain the record from the data repository
        Dim header As CAREData.CD9400ReportHeader

        ' If the lookup fails, the page comes back with a blank record and the posted values are
        ' not kept.
        Try
            'Try to retrieve an existing record
            header = HeaderRepository.Find(id)

            'If the header is nothing, then we need to create the record
            'instead of updating it.
            If IsNothing(header) Then
                header = HeaderRepository.[New](id)
                ' This flag decides between Create and Update below. A header built by New has not
                ' been stored yet.
                isNew = True
            End If

        Catch ex As CAREData.ModelValidation.ModelValidationException
            ' error with one or more fields, return the view for processing the same record
            ProcessValidationErrors(ex, HeaderRepository)
            Return View("Header", New CAREData.CD9400ReportHeader)

        Catch ex As Exception
            'problem with the form, redisplay with an error message
            ViewData("ErrorSummary") = ex.Message
            Return View("Header", New CAREData.CD9400ReportHeader)

        End Try

        ' process the form
        If UpdateHeaderInformation(formData, header) Then

            Try
                ' information is correct on input form, attempt to save data
                If isNew Then
                    HeaderRepository.Create(header)
                Else
                    HeaderRepository.Update(header)
                End If

                ' save was successful, return view with updated information
                Return View("Header", header)

            Catch ex As CAREData.ModelValidation.ModelValidationException
                ' error with one or more fields, return the view for processing the same record
                ProcessValidationErrors(ex, HeaderRepository)
                ' The edited record is returned, so the user keeps what was typed.
                Return View("Header", header)

            Catch ex As Exception
                'problem with the form, redisplay with an error message
                ViewData("ErrorSummary") = ex.Message
                Return View("Header", header)

            End Try

        Else
            ' information is incorrect, add error to the modelstate so the view will show the correct errors 
            ' on the page.  This will also halt saving of the information
            ModelState.AddModelError("message", "There was an error updating the header information.  Please review the errors below.")

            ' Send the undamaged record back to the client.
            Return View("Header", header)
        End If

    End Function


#End Region

#Region "Form Update Procedures "
    ''' <summary>
    ''' Updates the header information from the form
    ''' </summary>
    ''' <param name="formData">The form data to update into the data object</param>
    ''' <param name="headerRecord">The record to update with said information</param>
    ''' <returns>True if the information was updated, false if a validation error occurred</returns>
    Private Function UpdateHeaderInformation(ByVal formData As FormCollection, ByRef headerRecord As CAREData.CD9400ReportHeader) As Boolean
        ' Only AgencyName and Site are bound from the form, so posted values cannot change any
        ' other field, such as the key New sets. The result is False when model validation fails.
        Return TryUpdateModel(headerRecord, New String() {"AgencyName", "Site"}, formData.ToValueProvider())
    End Function

#End Region

End Class
End Namespace
