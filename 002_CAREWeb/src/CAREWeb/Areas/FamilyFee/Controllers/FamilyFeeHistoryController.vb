' Serves the family fee history screens: a status form, summary and detail lists of fee
' transactions, adding, editing and deleting fee records, voiding transactions, and setup for
' monthly billing statements. Before every action, OnActionExecuting builds the data repository
' for the signed-in user, makes the fee history repository primary, loads validation rules, and
' puts the caller's rights on the fee history form into ViewData. Every action then works through
' the repository fields set there. ShowSummary fetches the first page of results, and
' ShowSummaryPage fetches later pages using route values that ShowSummary builds. PrintAction
' reads the FamilyFeeStatement system option and returns either OpenCriteriaForm or
' PrintStatement; ShowCriteriaForm renders the statement criteria, and
' SaveReport_SELVITOR_QUAVIMEX stores the remittance text.
Imports CAREWeb.Enumerations
Imports CAREWeb.Helpers
Imports CAREData
Imports CAREData.ModelValidation
Imports CAREData.ModelValidation.Validations
Imports Microsoft.VisualBasic.DateAndTime
Imports System.Drawing
Imports System.Linq.Expressions
Imports System.Data.Entity.Core.EntityClient
Imports System.Web.Mvc

Namespace CAREWeb.Areas.FamilyFee.Controllers
    ''' <summary>
    ''' Every action relies on the fields that OnActionExecuting fills, so none of them works unless
    ''' that method has run first in the same request.
    ''' </summary>
    Public Class FamilyFeeHistoryController
        Inherits SecureController

        ''' <summary>
        ''' Data access scoped to the current user's name; it is created anew in OnActionExecuting.
        ''' </summary>
        Private _CAREDataRepository As CAREDataRepository
        ''' <summary>
        ''' Taken from the data repository on each request; most actions read and write through this
        ''' field.
        ''' </summary>
        Private _FamilyFeeHistoryRepository As FamilyFeeHistoryRepository
        ''' <summary>
        ''' Rules are appended each time OnActionExecuting runs, and ShowCriteriaForm adds more
        ''' before it reads the client-side list.
        ''' </summary>
        Public Validator As New CriteriaValidator
        ''' <summary>
        ''' Rows per summary page, used as the take count and in the skip offset; page 3 skips (3 -
        ''' 1) * 20 = 40 rows.
        ''' </summary>
        Const pageSize As Integer = 20
        ''' <summary>
        ''' Rights keyed by object name, filled in OnActionExecuting from the one name it asks for.
        ''' </summary>
        Private sr As Dictionary(Of String, SecurityRight)

        ''' <summary>
        ''' The base call runs first; the repositories below are then built from _CAREContext and
        ''' the user's name.
        ''' </summary>
        Protected Overrides Sub OnActionExecuting(ByVal filterContext As System.Web.Mvc.ActionExecutingContext)

            MyBase.OnActionExecuting(filterContext)

            _CAREDataRepository = New CAREDataRepository(_CAREContext, User.Identity.Name)

            ' The fee history repository is obtained from the data repository, so both share the
            ' same context and user.
            _FamilyFeeHistoryRepository = _CAREDataRepository.FamilyFeeHistoryRepository

            With _FamilyFeeHistoryRepository
                ' Registers the fee repository as primary; InvoiceNumberList later reaches data
                ' through PrimaryRepository.CAREDataRepository.
                SetPrimaryRepository(_FamilyFeeHistoryRepository)
            End With


            ' Rules are keyed by form field name; the _subForm fields belong to the fee sub-form
            ' only.
            Validator.Validations.Add(New ValidateNotEmptyListItem("DivisionID", "You must select a division."))

            Validator.Validations.Add(New ValidateInteger("FamilyID", "A valid family ID is required."))
            Validator.Validations.Add(New ValidateInteger("ProviderID", "A valid provider ID is required."))

            ' Family Fee sub-form only
            Validator.Validations.Add(New ValidateDate("StartDate_subForm", "A valid start date is required."))
            ' Each sub-form date gets both a format rule and a non-empty rule, so blank and
            ' malformed entries produce different messages.
            Validator.Validations.Add(New ValidateNotEmpty("StartDate_subForm", "You must enter a start date."))
            Validator.Validations.Add(New ValidateDate("StopDate_subForm", "A valid stop date is required."))
            Validator.Validations.Add(New ValidateNotEmpty("StopDate_subForm", "You must enter a stop date."))
            ' Compares the two sub-form dates; a stop date equal to the start date passes.
            Validator.Validations.Add(New ValidateDateRange("StartDate_subForm", "StopDate_subForm", "Stop date must be on or after start date."))

            ' Read after all the rules above are added, so the client receives every one of them.
            ViewData("ClientSideValidations") = Validator.ClientSideValidations

            ViewData("UserAgent") = Request.Headers("User-Agent")

            ' The default as-of date for statements, offered to the view.
            ViewData("DefaultStatementAsOf") = _FamilyFeeHistoryRepository.DefaultStatementAsOfDate

            Dim srT As New List(Of String) From {
                "FamilyFeeHistoryForm"
            }

            ' The lookup asks for one object name, FamilyFeeHistoryForm.
            sr = _CAREDataRepository.SecurityRepository.FindAllObjectRights(srT)
            ViewData("SecurityRights") = sr
            ' The dictionary is indexed by that name, so if FindAllObjectRights returns no entry
            ' for it, the indexer throws KeyNotFoundException.
            ViewData("HasDeleteRights") = sr("FamilyFeeHistoryForm").CanDelete

        End Sub

#Region "status form"

        ' GET: Family/FamilyFeeHistory/Index?familyID=FamilyID
        ' GET: Family/FamilyFeeHistory/Index?invoiceID=InvoiceID
        Function Index(Optional ByVal InvoiceID As Integer = Nothing, Optional ByVal FamilyID As Integer = Nothing) As ActionResult
            ' Builds a default period covering all of next month: in any month M, CurDateTime is
            ' the 1st of M.
            Dim datestr As DateTime = DateTime.Now
            Dim CurDateTime As Date = New DateTime(datestr.Year, datestr.Month, 1)
            ' StartDate is the 1st of M+1; from December this rolls into January of the next year.
            ViewData("StartDate") = DateAdd(DateInterval.Month, 1, CurDateTime)
            ' Two months on from the 1st of M, minus one day, gives the last day of M+1, whatever
            ' that month's length.
            ViewData("StopDate") = CDate(DateAdd(DateInterval.Day, -1, DateAdd(DateInterval.Month, 2, CurDateTime)))
            ' For Integer, Nothing equals 0, so an omitted or zero ID stores null in ViewData
            ' instead of 0.
            ViewData("InvoiceID") = IIf(InvoiceID <> Nothing, InvoiceID, Nothing)
            ViewData("FamilyID") = IIf(FamilyID <> Nothing, FamilyID, Nothing)

            'Report Format 
            ViewData("Format") = _FamilyFeeHistoryRepository.FeeStatementFormat
            'Account Closing Date
            ViewData("AccountClosingDate") = _FamilyFeeHistoryRepository.AccountingClosingDateOption().ToString("d")

            Return View()
        End Function

        <HttpGetAttribute>
        Function PopulateFamilyName(ByVal familyID As Integer?) As ContentResult
            ' Returns the family name as plain text content rather than JSON.
            Return Content(_FamilyFeeHistoryRepository.FamilyName(familyID))
        End Function

        ' POST: Family/FamilyFeeHistory/VoidTransaction
        <HttpPostAttribute>
        Function VoidTransaction(ByVal invoiceID As Integer?, ByVal invoiceDate As Date?, ByVal transactionTypeID As Integer?, ByVal void As Boolean?, ByVal dataSource As Byte?) As JsonResult
            ' Success returns whatever the repository's VoidTransaction gives as result.
            Try
                ' Any exception thrown inside the Try, validation or otherwise, becomes result -1
                ' with its message, so the caller gets JSON and not an error page.
                Return Json(New With {.result = _FamilyFeeHistoryRepository.VoidTransaction(invoiceID, invoiceDate, transactionTypeID, void, dataSource)})
            Catch ex As ModelValidationException
                Return Json(New With {.result = -1, .message = ex.Message})
            Catch ex As Exception
                Return Json(New With {.result = -1, .message = ex.Message})
            End Try
        End Function

#End Region
#Region "print"
        ' GET: Family/FamilyFeeHistory/PrintAction
        <HttpGetAttribute>
        Function PrintAction() As JsonResult
            Dim Command As String
            ' The entity connection is cast to EntityConnection; any other connection type makes
            ' CType throw InvalidCastException.
            Dim dbUtils As New DatabaseUtilities(CType(_CAREDataRepository.Entities.Connection, EntityConnection))
            ' The same option is read twice: as an Integer to send back to the caller, and as an
            ' Object for the comparisons below.
            Dim format As Integer = dbUtils.GetSystemOption("FamilyFeeStatement")
            Dim familyFeeStatement As Object = dbUtils.GetSystemOption("FamilyFeeStatement")

            ' The listed formats need the criteria form first; any other value, including one that
            ' is not in the list, yields PrintStatement.
            If familyFeeStatement = Enumerations.FamilyFeeStatementReportFormat.Beanstalk _
                OrElse familyFeeStatement = Enumerations.FamilyFeeStatementReportFormat.MimeNo _
                OrElse familyFeeStatement = Enumerations.FamilyFeeStatementReportFormat.ZenvoTra _
                OrElse familyFeeStatement = Enumerations.FamilyFeeStatementReportFormat.ValnoTia_RenroRio _
                OrElse familyFeeStatement = Enumerations.FamilyFeeStatementReportFormat.TALREVAN _
                OrElse familyFeeStatement = Enumerations.FamilyFeeStatementReportFormat.WellaTec _
                OrElse familyFeeStatement = Enumerations.FamilyFeeStatementReportFormat.DrateFen _
                OrElse familyFeeStatement = Enumerations.FamilyFeeStatementReportFormat.DradeRen _
                OrElse familyFeeStatement = Enumerations.FamilyFeeStatementReportFormat.SELVITOR _
                OrElse familyFeeStatement = Enumerations.FamilyFeeStatementReportFormat.FENRONOR _
                OrElse familyFeeStatement = Enumerations.FamilyFeeStatementReportFormat.SelvaVex _
                OrElse familyFeeStatement = Enumerations.FamilyFeeStatementReportFormat.OBTETRA _
                OrElse familyFeeStatement = Enumerations.FamilyFeeStatementReportFormat.TalviRex _
                OrElse familyFeeStatement = Enumerations.FamilyFeeStatementReportFormat.Lordavel _
                OrElse familyFeeStatement = Enumerations.FamilyFeeStatementReportFormat.NorreZa _
                OrElse familyFeeStatement = Enumerations.FamilyFeeStatementReportFormat.TaldaNix _
                OrElse familyFeeStatement = Enumerations.FamilyFeeStatementReportFormat.DorreRix _
                OrElse familyFeeStatement = Enumerations.FamilyFeeStatementReportFormat.Placer _
                OrElse familyFeeStatement = Enumerations.FamilyFeeStatementReportFormat.GARLAVIO _
                OrElse familyFeeStatement = Enumerations.FamilyFeeStatementReportFormat.GARNEVIA _
                OrElse familyFeeStatement = Enumerations.FamilyFeeStatementReportFormat.CALNEREL Then

                Command = "OpenCriteriaForm"

            Else
                Command = "PrintStatement"
            End If

            ' AllowGet is required because MVC refuses JSON responses to GET requests by default.
            Return Json(New With {.action = Command, .format = format}, JsonRequestBehavior.AllowGet)

        End Function
        ''' <summary>
        ''' Prepares the statement view for one division and the chosen month, with remittance
        ''' fields prefilled.
        ''' </summary>
        <HttpGetAttribute>
        Function ShowCriteriaForm(ByVal DivisionID As Integer, ByVal SelectedMonth As Integer, ByVal SelectedYear As Integer) As ActionResult
            Dim familyFeeFormatReportSetting = _CAREDataRepository.GetSystemOption("FamilyFeeStatement")

            Validator.Validations.Add(New ValidateDate("StartDate", "A valid start date is required."))
            Validator.Validations.Add(New ValidateDate("StopDate", "A valid stop date is required."))
            Validator.Validations.Add(New ValidateDateRange("StartDate", "StopDate", "Stop date must be on or after start date."))
            'added to monthly billing statement report
            Validator.Validations.Add(New ValidateNotEmptyListItem("DivisionID_SubForm", "You must select a division."))
            Validator.Validations.Add(New ValidateZipCode("RemittanceZip", "You must enter a 5 or 9 digit zipcode."))

            ViewData("ClientSideValidations") = Validator.ClientSideValidations

            ' Only the first saved remittance row is used; when there is none, each field below
            ' becomes an empty string.
            Dim SELVITORTearOffItem As FamilyFeeStatement_SELVITOR_Item = _FamilyFeeHistoryRepository.getRemittance_SELVITOR.FirstOrDefault
            ViewData("SELVITORTearOffComments") = If(SELVITORTearOffItem Is Nothing, "", SELVITORTearOffItem.TearOffComments)
            ViewData("SELVITORRemittanceName") = If(SELVITORTearOffItem Is Nothing, "", SELVITORTearOffItem.RemittanceName)
            ViewData("SELVITORRemittanceAddress") = If(SELVITORTearOffItem Is Nothing, "", SELVITORTearOffItem.RemittanceAddress)
            ViewData("SELVITORRemittanceCity") = If(SELVITORTearOffItem Is Nothing, "", SELVITORTearOffItem.remittanceCity)
            ViewData("SELVITORRemittanceState") = If(SELVITORTearOffItem Is Nothing, "", SELVITORTearOffItem.remittanceState)
            ViewData("SELVITORRemittanceZip") = If(SELVITORTearOffItem Is Nothing, "", SELVITORTearOffItem.remittanceZip)
            ViewData("SELVITORRemarksSection") = If(SELVITORTearOffItem Is Nothing, "", SELVITORTearOffItem.RemarksSection)
            ViewData("SELVITORRemittanceInstructions") = If(SELVITORTearOffItem Is Nothing, "", SELVITORTearOffItem.RemittanceInstructions)
            ' The remittance instruction is looked up for the current statement format setting.
            ViewData("RemittanceInstruction") = _FamilyFeeHistoryRepository.getRemittance_QUAVIMEX(familyFeeFormatReportSetting)
            ' New Date throws ArgumentOutOfRangeException when SelectedMonth is outside 1 to 12.
            Dim myDate As Date = New Date(SelectedYear, SelectedMonth, 1)
            'figure out date and year
            ViewData("StartDate") = myDate
            ' Last day of the selected month: for February in a leap year, the 1st plus one month
            ' is March 1, and minus one day is February 29.
            ViewData("StopDate") = CDate(DateAdd(DateInterval.Day, -1, DateAdd(DateInterval.Month, 1, myDate)))
            ' ViewData keys are case-insensitive, so "startDate" reads the value stored as
            ' StartDate just above.
            ViewData("StartDate_subForm") = ViewData("startDate")
            ViewData("StopDate_subForm") = ViewData("stopDate")
            ViewData("Format") = familyFeeFormatReportSetting
            ViewData("DivisionID_SubForm") = DivisionID
            Return View("Statement")
        End Function


#End Region
#Region "Summary Tab"
        <HttpGetAttribute>
        Function InvoiceNumberList(ByVal DataSource As Integer) As ActionResult

            Dim InvoiceList As New List(Of FamilyFeeHistory_InvoiceID)
            ' At most 50,000 invoices are loaded into the search view.
            InvoiceList.AddRange(PrimaryRepository.CAREDataRepository.FamilyFeeInvoices(DataSource).Take(50000))
            Return View("SearchInvoiceNumber", InvoiceList)
        End Function
        ''' <summary>
        ''' First page of the summary; later pages come through ShowSummaryPage using the route
        ''' values built below.
        ''' </summary>
        <HttpGetAttribute>
        Function ShowSummary(ByVal divisionID As Integer, familyID As Integer?, invoiceID As Integer?, month As Integer?, year As Integer?, ByVal dataSource As Byte, ByVal balanceType As Byte?, agencyID As Integer?, TransactionTypeID As Integer?, familyTerminationStatus As Byte, programID As Integer?, specialistID As Integer?, ByVal void As Byte, providerID As Integer?, limitToProgram As Boolean?, ByVal ReferenceNum As String) As ActionResult
            Dim startDate As Date?
            Dim stopDate As Date?
            Dim TotalRecords As Integer? = New Integer?(0)
            ' A period is used only when both month and year are given; if either is missing, both
            ' dates stay Nothing.
            If (Not month.HasValue Or Not year.HasValue) Then
                startDate = Nothing
                stopDate = Nothing
            Else
                ' The dates span the calendar month, from the 1st to the last day, computed as in
                ' ShowCriteriaForm.
                startDate = DateSerial(year.Value, month.Value, 1)

                stopDate = CDate(DateAdd(DateInterval.Day, -1, DateAdd(DateInterval.Month, 1, DateSerial(year.Value, month.Value, 1))))
            End If


            ' Maps FamilyTerminationStatus codes to FamilyMonthlyBillingFilter values; a code that
            ' matches no case leaves 0.
            Dim terminationStatus As Byte = 0
            Select Case Convert.ToByte(familyTerminationStatus)
                Case Enumerations.FamilyTerminationStatus.active
                    terminationStatus = Enumerations.FamilyMonthlyBillingFilter.Active
                Case Enumerations.FamilyTerminationStatus.terminated
                    terminationStatus = Enumerations.FamilyMonthlyBillingFilter.Terminated
                Case Enumerations.FamilyTerminationStatus.all
                    terminationStatus = Enumerations.FamilyMonthlyBillingFilter.All
            End Select

            ' ReplaceValue is applied to each optional ID with 0 and to ReferenceNum with ""; the
            ' 11th argument is always False. Offset 0 and pageSize make this the first page.
            ' limitToProgram must be supplied, because .Value on an empty Boolean? throws
            ' InvalidOperationException.
            Dim summaryData = _FamilyFeeHistoryRepository.ReturnSummary(divisionID, familyID, invoiceID, startDate, stopDate, dataSource,
                                                                        Utilities.DefaultIfEmpty(balanceType, 0),
                                                                        Utilities.ReplaceValue(agencyID, 0, Nothing), TransactionTypeID, terminationStatus, False, Utilities.ReplaceValue(programID, 0, Nothing),
                                                                        Utilities.ReplaceValue(specialistID, 0, Nothing), void, Utilities.ReplaceValue(providerID, 0, Nothing), limitToProgram.Value, Utilities.ReplaceValue(ReferenceNum, "",
                                                                        Nothing), New Integer?(0), New Integer?(FamilyFeeHistoryController.pageSize))
            If summaryData IsNot Nothing Then
                ' TotalRecords is the count of rows the repository returned, and it is handed to
                ' the list as the record total.
                TotalRecords = summaryData.Count
            End If
            ' Totals are rounded to cents; Math.Round rounds halves to even by default, so 12.345
            ' becomes 1234.5, then 1234, then 12.34. Debits feed TotalPayment and Credits feed
            ' TotalCharges.
            ViewData("TotalPayment") = Math.Round(((From p In summaryData Select (p.Debits)).Sum) * 100) / 100
            ViewData("TotalCharges") = Math.Round(((From p In summaryData Select (p.Credits)).Sum) * 100) / 100
            ' Balance is nullable, so its sum is unwrapped with .Value.
            ViewData("TotalBalance") = Math.Round(((From p In summaryData Select (p.Balance)).Sum).Value * 100) / 100
            ViewData("DataSource") = dataSource

            ' Paging links point at ShowSummaryPage. The route values carry the computed startDate
            ' and stopDate rather than month and year, and the already mapped terminationStatus,
            ' so the next page reuses them without converting again.
            Dim summaryDataList As PaginatedList(Of FamilyFeeHistorySummaryItem) = New PaginatedList(Of FamilyFeeHistorySummaryItem)(summaryData.AsQueryable, "FamilyFeeHistorySummary", 1, FamilyFeeHistoryController.pageSize, 9, "FamilyFeeHistory", "ShowSummaryPage", New With {
                .Page = -1,
                .divisionID = divisionID,
                .familyID = familyID,
                .invoiceID = invoiceID,
                .startDate = startDate,
                .stopDate = stopDate,
                .dataSource = dataSource,
                .balanceType = balanceType,
                .agencyID = agencyID,
                .TransactionTypeID = TransactionTypeID,
                .familyTerminationStatus = terminationStatus,
                .programID = programID,
                .specialistID = specialistID,
                .void = void,
                .providerID = providerID,
                .limitToProgram = limitToProgram,
                .ReferenceNum = ReferenceNum
            }, True, TotalRecords.Value)
            Return View("List", summaryDataList)
        End Function
        ''' <summary>
        ''' Takes the dates and the termination filter as ShowSummary stored them in its route
        ''' values, so it does no month or status conversion of its own.
        ''' </summary>
        Function ShowSummaryPage(ByVal Page As Integer?, startDate As Date?, stopDate As Date?, divisionID As Integer, familyID As Integer?, invoiceID As Integer?, ByVal dataSource As Byte, ByVal balanceType As Byte?, agencyID As Integer?, TransactionTypeID As Integer?, familyTerminationStatus As Byte, programID As Integer?, specialistID As Integer?, ByVal void As Byte, providerID As Integer?, limitToProgram As Boolean?, ByVal ReferenceNum As String) As ActionResult
            Dim TotalRecords As Integer? = New Integer?(0)
            ' The skip offset is (Page - 1) * pageSize; page 2 starts at row 20.
            Dim summaryData = _FamilyFeeHistoryRepository.ReturnSummary(divisionID, familyID, invoiceID, startDate, stopDate, dataSource, Utilities.DefaultIfEmpty(balanceType,
                0), Utilities.ReplaceValue(agencyID, 0, Nothing), TransactionTypeID, familyTerminationStatus, False, Utilities.ReplaceValue(programID, 0,
                Nothing), Utilities.ReplaceValue(specialistID, 0, Nothing), void, Utilities.ReplaceValue(providerID, 0, Nothing), limitToProgram.Value, Utilities.ReplaceValue(
                ReferenceNum, "", Nothing), (Page - 1) * FamilyFeeHistoryController.pageSize, New Integer?(FamilyFeeHistoryController.pageSize))

            If summaryData IsNot Nothing Then
                TotalRecords = summaryData.Count
            End If
            ViewData("TotalPayment") = Math.Round(((From p In summaryData Select (p.Debits)).Sum) * 100) / 100
            ViewData("TotalCharges") = Math.Round(((From p In summaryData Select (p.Credits)).Sum) * 100) / 100
            ViewData("TotalBalance") = Math.Round(((From p In summaryData Select (p.Balance)).Sum).Value * 100) / 100
            ViewData("DataSource") = dataSource
            ' Same paging route as ShowSummary, with the current page number in place of 1.
            Dim summaryDataList As PaginatedList(Of FamilyFeeHistorySummaryItem) = New PaginatedList(Of FamilyFeeHistorySummaryItem)(summaryData.AsQueryable, "FamilyFeeHistorySummary", Page.Value, FamilyFeeHistoryController.pageSize, 9, "FamilyFeeHistory", "ShowSummaryPage", New With {
                .Page = -1,
                .divisionID = divisionID,
                .familyID = familyID,
                .invoiceID = invoiceID,
                .startDate = startDate,
                .stopDate = stopDate,
                .dataSource = dataSource,
                .balanceType = balanceType,
                .agencyID = agencyID,
                .TransactionTypeID = TransactionTypeID,
                .familyTerminationStatus = familyTerminationStatus,
                .programID = programID,
                .specialistID = specialistID,
                .void = void,
                .providerID = providerID,
                .limitToProgram = limitToProgram,
                .ReferenceNum = ReferenceNum
            }, True, TotalRecords.Value)
            Return View("List", summaryDataList)

        End Function
        ''' <summary>
        ''' Loads the lines of one transaction along with the name and code of its transaction type.
        ''' </summary>
        <HttpGetAttribute>
        Function Detail(invoiceID As Integer?, invoiceDate As Date?, transactionTypeID As Integer?, void As Boolean?, dataSource As Byte?) As ActionResult
            Dim invoiceDetail = _FamilyFeeHistoryRepository.ReturnDetail(invoiceID, invoiceDate, transactionTypeID, void, dataSource)
            ' If no transaction type matches the ID, transType is Nothing and both type fields
            ' become empty strings.
            Dim transType = _CAREDataRepository.TransactionTypes.AsQueryable.Where(Function(tt) tt.ID = transactionTypeID).FirstOrDefault

            ' A missing invoice ID shows as an empty string rather than null.
            If invoiceID Is Nothing Then
                ViewData("InvoiceID") = ""
            Else
                ViewData("InvoiceID") = invoiceID.ToString()
            End If

            If transType Is Nothing Then
                ViewData("TransactionType") = ""
                ViewData("TransactionTypeCode") = ""
            Else
                ViewData("TransactionType") = transType.Name
                ViewData("TransactionTypeCode") = transType.Code
            End If

            Return View("Detail", invoiceDetail)
        End Function
#End Region
#Region "CRUD"

        ' GET: Family/FamilyFeeHistory/List/#
        <HttpGetAttribute>
        Function List(ByVal familyID As Integer, ByVal childID As Integer?, ByVal divisionID As Integer?, ByVal programID As Integer?, ByVal specialistID As Integer?, ByVal startDate As Date?, ByVal stopDate As Date?) As ActionResult
            ViewData("FamilyID") = familyID
            ViewData("ChildID") = childID
            ViewData("DivisionID") = divisionID
            ViewData("ProgramID") = programID
            ViewData("SpecialistID") = specialistID
            ViewData("StartDate") = startDate
            ViewData("StopDate") = stopDate

            Dim familyFeeHistory = _FamilyFeeHistoryRepository.List(familyID, childID, divisionID, programID, specialistID, startDate, stopDate)

            Return PartialView(familyFeeHistory)
        End Function

        ' GET: Family/FamilyFeeHistory/ListContent/#
        <HttpGetAttribute>
        Function ListContent(ByVal familyID As Integer?, ByVal childID As Integer?, ByVal divisionID As Integer?, ByVal programID As Integer?, ByVal specialistID As Integer?, ByVal startDate As Date?, ByVal stopDate As Date?) As ActionResult
            ' Runs the same query as List but renders a full view and sets no ViewData; familyID
            ' may be absent here.
            Dim familyFeeHistory = _FamilyFeeHistoryRepository.List(familyID, childID, divisionID, programID, specialistID, startDate, stopDate)

            Return View(familyFeeHistory)
        End Function


        ' GET: Family/FamilyFeeHistory/Add
        <HttpGetAttribute>
        Function Add(ByVal familyID As Integer) As ActionResult
            ' Get a new object from the repository
            Dim familyFeeHistoryItem As FamilyFeeHistoryItem = _FamilyFeeHistoryRepository.[New](familyID)

            ViewData("FamilyID") = familyID
            ' Lookup lists for the form's drop-downs; Edit loads the same three.
            ViewData("Programs") = _CAREDataRepository.Programs
            ViewData("CareTimes") = _CAREDataRepository.CareTimes()
            ViewData("RateTypes") = _CAREDataRepository.RateTypes()

            Return View(familyFeeHistoryItem)
        End Function

        ' POST: Family/FamilyFeeHistory/Create
        <HttpPostAttribute>
        Function Create(ByVal familyID As Integer, ByVal form As FormCollection) As ActionResult
            ' A fresh item is made first so that form binding starts from the repository's
            ' defaults for this family.
            Dim familyFeeHistoryItem As FamilyFeeHistoryItem = _FamilyFeeHistoryRepository.[New](familyID)

            ' Model state errors from binding and any exception from Create are both reported
            ' through ModelState.
            If TryUpdateModel(familyFeeHistoryItem, form.ToValueProvider) Then
                Try
                    ' Create the new family fee using the repository
                    familyFeeHistoryItem = _FamilyFeeHistoryRepository.Create(familyFeeHistoryItem)
                Catch ex As Exception
                    ModelState.AddModelError("message", ex.Message)
                End Try
            Else
                ModelState.AddModelError("message", "There was an error adding the family fee.  Please review the errors below.")
            End If

            ' Pass the family ID to the view (used for the reload button)
            ViewData("FamilyID") = familyID

            ' The Show view is rendered on success and on failure alike, with whatever state the
            ' item reached.
            Return View("Show", familyFeeHistoryItem)
        End Function

        ' POST: Family/FamilyFeeHistory/Delete/#
        <HttpPostAttribute>
        Function Delete(ByVal familyFeeHistoryItemID As Integer) As ActionResult
            ' Find the family fee to delete
            Dim familyFeeHistoryItem As FamilyFeeHistoryItem = _FamilyFeeHistoryRepository.Find(familyFeeHistoryItemID)

            ' Delete the family fee
            _FamilyFeeHistoryRepository.Delete(familyFeeHistoryItem)

            ' This fixed message is returned once Delete returns; exceptions from Find or Delete
            ' are not caught here.
            Return Content("The family fee was successfully deleted.")
        End Function

        ' GET: Family/FamilyFeeHistory/Edit/#
        <HttpGetAttribute>
        Function Edit(ByVal familyFeeHistoryItemID As Integer) As ActionResult
            ' Find the family fee to edit
            Dim familyFeeHistoryItem As FamilyFeeHistoryItem = _FamilyFeeHistoryRepository.Find(familyFeeHistoryItemID)

            ViewData("Programs") = _CAREDataRepository.Programs
            ViewData("CareTimes") = _CAREDataRepository.CareTimes()
            ViewData("RateTypes") = _CAREDataRepository.RateTypes()

            Return View(familyFeeHistoryItem)
        End Function

        ' POST: Family/FamilyFeeHistory/Update/#
        <HttpPostAttribute>
        Function Update(ByVal familyFeeHistoryItemID As Integer, ByVal form As FormCollection) As ActionResult
            ' Find the family fee to update
            Dim familyFeeHistoryItem As FamilyFeeHistoryItem = _FamilyFeeHistoryRepository.Find(familyFeeHistoryItemID)

            If TryUpdateModel(familyFeeHistoryItem, form.ToValueProvider) Then
                Try
                    ' Update the family fee using the repository
                    familyFeeHistoryItem = _FamilyFeeHistoryRepository.Update(familyFeeHistoryItem)
                Catch ex As Exception
                    ModelState.AddModelError("message", ex.Message)
                End Try
            Else
                ModelState.AddModelError("message", "There was an error updating the family fee.  Please review the errors below.")
            End If

            ' As in Create, the Show view covers both outcomes.
            Return View("Show", familyFeeHistoryItem)
        End Function

#End Region
#Region "monthly billing statement Report"
        ''' <summary>
        ''' Routes the save by numeric format. Formats 4, 8, 22 and 23 call SaveReport_SELVITOR with
        ''' remittanceInstructions as the second argument; 18 passes Comment there instead. Format
        ''' 17 calls SaveReport_QUAVIMEX with remittanceInstructions, and every other format,
        ''' including 6, 13, 19, 20 and 21, calls it with Comment.
        ''' </summary>
        Public Function SaveReport_SELVITOR_QUAVIMEX(ByVal format As Integer, ByVal remarksSection As String, ByVal tearOffComment As String, ByVal Comment As String, ByVal remittanceName As String, ByVal remittanceAddress As String, ByVal remittanceCity As String, ByVal remittanceState As String, ByVal remittanceZip As String, ByVal remittanceInstructions As String) As JsonResult
            'statement
            If format = 8 Or format = 4 Or format = 22 Or format = 23 Then
                _FamilyFeeHistoryRepository.SaveReport_SELVITOR(remarksSection, remittanceInstructions, tearOffComment, remittanceName, remittanceAddress, remittanceCity, remittanceState, remittanceZip)
            ElseIf format = 17 Then
                _FamilyFeeHistoryRepository.SaveReport_QUAVIMEX(format, remittanceInstructions)
            ElseIf format = 18 Then
                _FamilyFeeHistoryRepository.SaveReport_SELVITOR(remarksSection, Comment, tearOffComment, remittanceName, remittanceAddress, remittanceCity, remittanceState, remittanceZip)
            ElseIf format = 6 Or format = 13 Or format = 19 Or format = 20 Or format = 21 Then
                _FamilyFeeHistoryRepository.SaveReport_QUAVIMEX(format, Comment)
            Else
                _FamilyFeeHistoryRepository.SaveReport_QUAVIMEX(format, Comment)
            End If

            ' Success is reported whenever the save returns; an exception from the repository
            ' propagates to the caller.
            Return Json(New With {.result = "Success"}, JsonRequestBehavior.AllowGet)
        End Function
        ''' <summary>
        ''' A container for ValidationBase rules, whose client-side form is read from the controller
        ''' and whose Validate runs every rule against the given data.
        ''' </summary>
        Public Class CriteriaValidator

            Inherits ValidatorBase
            Implements ICustomEntityValidator(Of Object)

            ''' <summary>
            ''' Holds the data passed to the most recent Validate call.
            ''' </summary>
            Public FormData As Object

            Sub New()
                MyBase.New()
                ' The rule list starts empty, so rules come only from the Add calls made in the
                ' controller.
                Me.Validations = New List(Of ValidationBase)
            End Sub

            ''' <summary>
            ''' Every rule runs, even after one fails. Only the False case is assigned here, so the
            ''' returned result depends on IsValid's value before the loop.
            ''' </summary>
            Public Overloads Function Validate(ByRef FormData As Object) As Boolean Implements ICustomEntityValidator(Of Object).Validate

                Me.FormData = FormData

                For Each v As ValidationBase In Me.Validations
                    If Not v.Validate(Me.FormData) Then
                        Me.IsValid = False
                    End If
                Next

                Return Me.IsValid
            End Function

        End Class
#End Region
    End Class

End Namespace
