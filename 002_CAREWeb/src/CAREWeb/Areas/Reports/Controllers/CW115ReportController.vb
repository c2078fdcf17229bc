' Handles the CW115 report screens: the criteria form, a summary report, a detail listing (shown
' or exported), and a per-division header record that supplies contact details printed on the
' summary. Before every action, OnActionExecuting binds the header repository and registers the
' validations. Each report action builds criteria parameters through SetCriteria, picks a stored
' procedure name and a report class from the posted ReportVersion, and assigns the inherited
' Report, Parameters, AdditionalParameters, FileName and Timeout members before calling Preview.
' The header actions find the record by id or create a new one, then bind only whitelisted form
' fields before creating or updating it.
Imports CAREData
Imports CAREData.ModelValidation
Imports CAREData.ModelValidation.Validations
Imports System.Data.SqlClient
Imports System.Web.Mvc

Namespace CAREWeb.Areas.Reports.Controllers
    Public Class CW115ReportController
        Inherits ReportController

#Region " Initializations "
        ''' <summary>
        ''' Assigned afresh in OnActionExecuting, so every action that uses it, including
        ''' DisplayReport, relies on that hook having run first.
        ''' </summary>
        Private HeaderRepository As CW115ReportHeaderRepository
        ''' <summary>
        ''' Runs before each action: it binds the repository, sets the security object name, fills
        ''' the inherited Validator, and puts the client-side rules in ViewData for the view.
        ''' </summary>
        Protected Overrides Sub OnActionExecuting(filterContext As System.Web.Mvc.ActionExecutingContext)
            MyBase.OnActionExecuting(filterContext)

            HeaderRepository = CAREDataRepository.CW115ReportHeaderRepository

            ObjectName = "CW115Report"

            SetSecurityInformation()

            'Set server-side validations 
            Validator.Validations.Add(New ValidateNotEmptyListItem("DivisionID", "You must select a division."))
            Validator.Validations.Add(New CAREData.ModelValidation.Validations.ValidateDate("StartDate", "A valid start date is required."))
            Validator.Validations.Add(New CAREData.ModelValidation.Validations.ValidateDate("StopDate", "A valid stop date is required."))
            ' Checks that the stop date is on or after the start date, so equal dates pass.
            Validator.Validations.Add(New CAREData.ModelValidation.Validations.ValidateDateRange("StartDate", "StopDate", "Stop date must be on or after start date."))
            Validator.Validations.Add(New CAREData.ModelValidation.Validations.ValidateNotEmpty("StartDate", "You must enter a start date."))
            Validator.Validations.Add(New CAREData.ModelValidation.Validations.ValidateNotEmpty("StopDate", "You must enter a stop date."))
            Validator.Validations.Add(New ValidatePhone("PhoneNumber", "A valid phone number is required. Please enter a 10-digit phone number starting with area code."))
            Validator.Validations.Add(New ValidatePhone("FaxNumber", "A valid fax number is required."))
            Validator.Validations.Add(New ValidateDate("HeaderDate", "A valid date is required."))

            'Send client side validations to the view
            ViewData("ClientSideValidations") = Validator.ClientSideValidations
        End Sub
#End Region

        ' GET: Reports/CW115Report
        Function Index() As ActionResult
            ' Only ModelValidationException is caught and sends the user to the Error view; any
            ' other exception propagates out of the action.
            Try
                'Security stuff. 
                CAREDataRepository.CheckSecurityRightsReport()

                ' The keys 1 and 2 are the values posted back as InitialRevised; the report
                ' actions fall back to 1 when that field is empty.
                Dim InitialRevised As New Dictionary(Of Byte, String)
                InitialRevised.Add(1, "Initial")
                InitialRevised.Add(2, "Revised")
                ViewData("InitialRevised") = InitialRevised
                Return View()
            Catch ex As ModelValidationException
                ProcessValidationErrors(ex, CAREDataRepository)
                DisplayNotice(ex.Message)
                Return View("Error")
            End Try
        End Function

        'This is for a summary report.
        Function DisplayReport(ByVal form As FormCollection) As ActionResult
            ' The header is keyed by the posted division. When none is stored, New builds an
            ' unsaved record, so the report still receives a full set of header parameters.
            Dim HeaderRecord As CW115ReportHeader = HeaderRepository.Find(form("DivisionID"))
            If IsNothing(HeaderRecord) Then HeaderRecord = HeaderRepository.[New](form("DivisionID"))

            'Gather additional parameters for the report.
            Dim AdditionalParameters As New List(Of SqlParameter)
            ' These names use a leading underscore, unlike the @-prefixed criteria from
            ' SetCriteria, and are kept in a separate array from those criteria.
            AdditionalParameters.Add(New SqlParameter("_CountyName", HeaderRecord.CountyName))
            AdditionalParameters.Add(New SqlParameter("_ContactPerson", HeaderRecord.ContactPerson))
            AdditionalParameters.Add(New SqlParameter("_Title", HeaderRecord.Title))
            ' Only the phone number passes through FormatField; the fax number and the other
            ' header values are sent as stored.
            AdditionalParameters.Add(New SqlParameter("_PhoneNumber", Utilities.FormatField(HeaderRecord.PhoneNumber, "PhoneNumber")))
            AdditionalParameters.Add(New SqlParameter("_Extension", HeaderRecord.Extension))
            AdditionalParameters.Add(New SqlParameter("_EMail", HeaderRecord.EMail))
            AdditionalParameters.Add(New SqlParameter("_FaxNumber", HeaderRecord.FaxNumber))
            AdditionalParameters.Add(New SqlParameter("_DateCompleted", HeaderRecord.HeaderDate))
            AdditionalParameters.Add(New SqlParameter("_InitialRevised", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("InitialRevised"), 20), 1)))

            ' Values 1, 2 and 3 each map to their own procedure. Any other value, or no value,
            ' leaves StoredProcedureName unassigned here.
            Dim ReportVersion = form("ReportVersion")
            If ReportVersion = "1" Then
                StoredProcedureName = "srptCW115"
            ElseIf ReportVersion = "2" Then
                StoredProcedureName = "srptCW115_200301"
            ElseIf ReportVersion = "3" Then
                StoredProcedureName = "srptCW115_201507"
            End If

            'Set report version
            If form("ReportVersion") = 3 Then
                Report = New CW115Report_201507()
            Else
                Report = New CW115Report()
            End If
            CriteriaData = form
            Parameters = SetCriteria(form).ToArray
            Me.AdditionalParameters = AdditionalParameters.ToArray
            FileName = "CW115Report"
            Timeout = 0

            'Check if the export option is ticked
            If form("isExcelExport") IsNot Nothing Then
                Dim exportData = form("isExcelExport").ToString().Split(",")
                If exportData(0) = 1 Then
                    Return Preview(True, exportData(0), True)
                ElseIf exportData(0) = 2 Then
                    Return Preview(True, exportData(0), False)
                End If
            Else
                Return Preview(False, 0, False)
            End If
        End Function

        ''' <summary>
        ''' Builds the criteria shared by all three report actions. Blank dates and blank
        ''' control-number bounds become DBNull, and a blank division or data source becomes 0.
        ''' TwoParent is read as a checkbox.
        ''' </summary>
        Function SetCriteria(ByVal form As FormCollection) As List(Of SqlParameter)

            Dim criteria As List(Of SqlParameter) = New List(Of SqlParameter) From
                {
                    New SqlParameter("@criStart", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("StartDate"), 31), DBNull.Value)),
                    New SqlParameter("@criStop", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("StopDate"), 31), DBNull.Value)),
                    New SqlParameter("@criDivisionID", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("DivisionID"), 8), 0)),
                    New SqlParameter("@criDataSource", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("DataSource"), 8), 0)),
                    New SqlParameter("@criCurrentPeriodFrom", Utilities.ReplaceValue(Utilities.FixDataType(form("ControlNumberCurrentPeriodFrom"), 22), "", DBNull.Value)),
                    New SqlParameter("@criCurrentPeriodTo", Utilities.ReplaceValue(Utilities.FixDataType(form("ControlNumberCurrentPeriodTo"), 22), "", DBNull.Value)),
                    New SqlParameter("@criPriorPeriodFrom", Utilities.ReplaceValue(Utilities.FixDataType(form("ControlNumberPriorPeriodFrom"), 22), "", DBNull.Value)),
                    New SqlParameter("@criPriorPeriodTo", Utilities.ReplaceValue(Utilities.FixDataType(form("ControlNumberPriorPeriodTo"), 22), "", DBNull.Value)),
                    New SqlParameter("@criTwoParent", Utilities.GetCheckboxValue(form("TwoParent")))
                }

            Return criteria
        End Function

        Function DisplayDetailReport(ByVal form As FormCollection) As ActionResult
            ' Starts from the shared criteria, then the code below appends one more parameter
            ' listing the ticked detail boxes.
            Dim CriteriaArray As SqlParameter() = SetCriteria(form).ToArray
            Dim AdditionalParameters As New List(Of SqlParameter)
            AdditionalParameters.Add(New SqlParameter("_ShowCriteria", Utilities.GetCheckboxValue(form("ischckShowCriteria"))))
            AdditionalParameters.Add(New SqlParameter("_InitialRevised", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("InitialRevised"), 20), 1)))


            ' SetCriteria returns nine parameters, so UBound is 8. ReDim Preserve then grows the
            ' array to ten, and index 9 receives @criBoxes.
            Dim i3 = UBound(CriteriaArray)
            ReDim Preserve CriteriaArray(i3 + 1)
            Dim BoxNumbers As String = ""
            ' Posted keys such as DetailCheck3 and DetailCheck12, both ticked, give ",3,,12,",
            ' with each box number wrapped in its own commas. If no box is ticked, the value is an
            ' empty string.
            For Each strKey In form.Keys
                If Left(strKey, 11) = "DetailCheck" Then
                    If Utilities.GetCheckboxValue(CStr(form(strKey))) Then
                        BoxNumbers += "," + Right(strKey, Len(strKey) - 11) + ","
                    End If
                End If
            Next
            CriteriaArray(i3 + 1) = New SqlParameter("@criBoxes", BoxNumbers)

            CriteriaData = form
            'Set report version
            If form("ReportVersion") = 3 Then
                ' Only version 3 has its own detail listing, and every other value uses the 200301
                ' listing and procedure.
                Report = New CW115Report_201507_DetailListing()
                StoredProcedureName = "srptCW115_201507_DetailListing"
            Else
                Report = New CW115Report_200301_DetailListing()
                StoredProcedureName = "srptCW115_200301_DetailListing"
            End If

            Parameters = CriteriaArray
            Me.AdditionalParameters = AdditionalParameters.ToArray
            FileName = "CW115ReportDetailListingReport"
            Timeout = 0

            'Check if the export option is ticked
            If form("isExcelExport") IsNot Nothing Then
                Dim exportData = form("isExcelExport").ToString().Split(",")
                ' Unlike DisplayReport, the first export segment goes to Preview without a check,
                ' and the third argument is always False.
                Return Preview(True, exportData(0), False)
            Else
                Return Preview(False, 0, False)
            End If
        End Function

        ''' <summary>
        ''' Builds the same parameters as DisplayDetailReport. It differs by setting a 5600 timeout
        ''' and RunOnReportServer, and by always calling Preview(True, 1, False), whatever
        ''' isExcelExport holds.
        ''' </summary>
        Function ExportDetailReport(ByVal form As FormCollection) As ActionResult
            Dim CriteriaArray As SqlParameter() = SetCriteria(form).ToArray
            '' '' ''Modify Detail Listing Code

            Dim AdditionalParameters As New List(Of SqlParameter)
            AdditionalParameters.Add(New SqlParameter("_ShowCriteria", Utilities.GetCheckboxValue(form("ischckShowCriteria"))))
            AdditionalParameters.Add(New SqlParameter("_InitialRevised", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("InitialRevised"), 20), 1)))

            Dim i3 = UBound(CriteriaArray)
            ReDim Preserve CriteriaArray(i3 + 1)
            Dim BoxNumbers As String = ""
            For Each strKey In form.Keys
                If Left(strKey, 11) = "DetailCheck" Then
                    If Utilities.GetCheckboxValue(CStr(form(strKey))) Then
                        BoxNumbers += "," + Right(strKey, Len(strKey) - 11) + ","
                    End If
                End If
            Next
            CriteriaArray(i3 + 1) = New SqlParameter("@criBoxes", BoxNumbers)

            '' '' ''End of modify

            CriteriaData = form
            'Set report version
            If form("ReportVersion") = 3 Then
                Report = New CW115Report_201507_DetailListing()
                StoredProcedureName = "srptCW115_201507_DetailListing"
            Else
                Report = New CW115Report_200301_DetailListing()
                StoredProcedureName = "srptCW115_200301_DetailListing"
            End If
            Parameters = CriteriaArray
            Me.AdditionalParameters = AdditionalParameters.ToArray
            FileName = "CW115ReportDetailListingReport"
            Timeout = 5600
            RunOnReportServer = True
            Return Preview(True, 1, False)
        End Function

        ''' <summary>
        ''' Copies every posted field into ViewData under its own key, then renders the Detail view
        ''' with those values available.
        ''' </summary>
        Function DetailListing(ByVal form As FormCollection) As ActionResult

            For Each item In form.Keys
                ViewData(item) = form(item)
            Next

            Return View("Detail")
        End Function

#Region "Modify Header"

        ''' <summary>
        ''' The id is the same division key that DisplayReport looks up. On any exception, the
        ''' message is shown with an empty header model.
        ''' </summary>
        Function ModifyHeader(ByVal id As Integer) As ActionResult
            Try
                Dim pageModel As CW115ReportHeader = HeaderRepository.Find(id)
                If IsNothing(pageModel) Then pageModel = HeaderRepository.[New](id)

                Return View("Header", pageModel)
            Catch ex As Exception
                ViewData("ErrorSummary") = ex.Message
                Return View("Header", New CW115ReportHeader)
            End Try
        End Function

        ''' <summary>
        ''' Loads the header, or creates a new one and remembers that it is new, then binds the
        ''' posted fields and saves it with Create or Update to match.
        ''' </summary>
        Function SaveHeader(ByVal id As Long, ByVal formData As FormCollection) As ActionResult
            'Initialize local variables
            Dim pageModel As CW115ReportHeader
            Dim ModelIsNew As Boolean = False

            'Initialize the client side validations.
            Dim ClientSideValidations As List(Of ValidationBase) = New List(Of ValidationBase)
            ' Replaces the rules that OnActionExecuting put in ViewData with an empty list, so the
            ' Header view returned by this action receives no client-side validations.
            ViewData("ClientSideValidations") = ClientSideValidations

            ' If loading fails, the action returns early with an empty model, so pageModel is
            ' always set by the time binding starts.
            Try
                'Retrieve the object from the database.  If it isn't there, then create a new instance of the model
                pageModel = HeaderRepository.Find(id)
                If IsNothing(pageModel) Then
                    pageModel = HeaderRepository.[New](id)
                    ModelIsNew = True
                End If
            Catch ex As ModelValidationException
                ProcessValidationErrors(ex, HeaderRepository)
                Return View("Header", New CW115ReportHeader)
            Catch ex As Exception
                ViewData("ErrorSummary") = ex.Message
                Return View("Header", New CW115ReportHeader)
            End Try

            ' Nothing is saved unless binding succeeds. ModelIsNew decides between Create and
            ' Update, so a record that Find did not return is inserted, not updated.
            If UpdateHeaderInformation(formData, pageModel) Then
                Try
                    If ModelIsNew Then
                        HeaderRepository.Create(pageModel)
                    Else
                        HeaderRepository.Update(pageModel)
                    End If

                    Return View("Header", pageModel)
                Catch ex As ModelValidationException
                    ProcessValidationErrors(ex, HeaderRepository)
                    DisplayNotice(ex.Message)
                    Return View("Header", pageModel)
                Catch ex As Exception
                    ViewData("ErrorSummary") = ex.Message
                    Return View("Header", pageModel)
                End Try
            Else
                ' On a failed bind, the field errors are already in ModelState, and this adds a
                ' summary message before the unsaved model is shown again.
                ModelState.AddModelError("message", "There was an error updating the header information.  Please review the errors below.")
                Return View("Header", pageModel)
            End If
        End Function

        ''' <summary>
        ''' Binds only the listed properties from the posted values, so any other posted key, such
        ''' as a division id, cannot change the record. TryUpdateModel returns False when binding or
        ''' model validation fails.
        ''' </summary>
        Private Function UpdateHeaderInformation(ByVal formData As FormCollection, ByRef headerRecord As CW115ReportHeader) As Boolean
            Dim noErrors As Boolean = False

            Dim SafeList As String() = New String() {
                "ContactPerson",
                "Title",
                "PhoneNumber",
                "Extension",
                "FaxNumber",
                "EMail",
                "CountyName",
                "Code",
                "HeaderDate"
            }

            noErrors = TryUpdateModel(headerRecord, SafeList, formData.ToValueProvider)

            Return noErrors
        End Function


#End Region

    End Class
End Namespace
