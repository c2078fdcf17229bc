' Serves a subsidized provider report: a criteria page, a refreshable provider type list, an
' on-screen or spreadsheet report, a tab-delimited text export, and editing of per-division header
' records whose vendor number names the export file. OnActionExecuting runs before every action;
' it sets the security object name, creates the header repository for the current user and
' registers the voucher date rules. DisplayReport fills properties inherited from ReportController
' and hands off to Preview. Export calls the same stored procedure itself and builds the file in
' memory. GetFileName reads the header record that ModifyHeader and SaveHeader maintain.
Imports System.Data.SqlClient
Imports System.Web.Mvc
Imports System.Web.WebPages
Imports CAREData
Imports CAREWeb.Utilities

Namespace CAREWeb.Areas.Reports.Controllers
    Public Class SubsidizedProviderReportController
        Inherits ReportController

        ''' <summary>
        ''' Created fresh for each request in OnActionExecuting, so ModifyHeader, SaveHeader and
        ''' GetFileName all depend on that hook having run first.
        ''' </summary>
        Private HeaderRepository As SubsidizedProviderReportHeaderRepository

        Protected Overrides Sub OnActionExecuting(filterContext As Web.Mvc.ActionExecutingContext)
            MyBase.OnActionExecuting(filterContext)

            ObjectName = "SubsidizedProviderReport"
            SetSecurityInformation()

            HeaderRepository = New SubsidizedProviderReportHeaderRepository(CAREDataRepository.Entities, User.Identity.Name)

            ' Each request adds the same five rules: both dates must be present and valid, and the
            ' stop date may not precede the start date; only their client-side form is placed in
            ' ViewData here.
            Validator.Validations.Add(New ModelValidation.Validations.ValidateDate("VoucherDateFrom", "You must enter a valid voucher start date."))
            Validator.Validations.Add(New ModelValidation.Validations.ValidateDate("VoucherDateTo", "You must enter a valid voucher stop date."))
            Validator.Validations.Add(New ModelValidation.Validations.ValidateNotEmpty("VoucherDateFrom", "You must enter a voucher start date."))
            Validator.Validations.Add(New ModelValidation.Validations.ValidateNotEmpty("VoucherDateTo", "You must enter a voucher stop date."))
            Validator.Validations.Add(New ModelValidation.Validations.ValidateDateRange("VoucherDateFrom", "VoucherDateTo", "The voucher stop date cannot occur earlier than the voucher start date."))

            ViewData("ClientSideValidations") = Validator.ClientSideValidations()
        End Sub

        Function Index() As ActionResult
            Try

                ' A ModelValidationException from the rights check or the provider type lookup
                ' sends the user to the Error view with the message shown as a notice.
                CAREDataRepository.CheckSecurityRightsReport()

                ' The initial list is built with ExcludeLicensed set to True; RequeryProviderTypes
                ' returns the list for either flag value.
                ViewData("ProviderTypes") = CAREDataRepository.ProviderTypes_MultiSelect(True)
                Return View()

            Catch ex As ModelValidation.ModelValidationException
                ProcessValidationErrors(ex, CAREDataRepository)
                DisplayNotice(ex.Message)
                Return View("Error")
            End Try
        End Function

        ''' <summary>
        ''' Returns the provider type dictionary as JSON under the key pvType; AllowGet lets the
        ''' client fetch it with a GET request.
        ''' </summary>
        Function RequeryProviderTypes(ExcludeLicensed As Boolean) As JsonResult
            Dim ProviderTypes As Dictionary(Of String, String) = CAREDataRepository.ProviderTypes_MultiSelect(ExcludeLicensed)
            Return Json(New With {.pvType = ProviderTypes} _
                        , JsonRequestBehavior.AllowGet)
        End Function

        Function DisplayReport(form As System.Web.Mvc.FormCollection) As ActionResult

            Dim reportParameters As New List(Of SqlParameter)

            ' Each criterion is converted by FixDataType to its SQL type and given a fallback
            ' through DefaultIfEmpty: 0 for the division and program IDs, DBNull for the dates and
            ' provider types, and 1 for the data source.
            reportParameters.Add(New SqlParameter("@criDivisionID", DefaultIfEmpty(FixDataType(form("DivisionID"), SqlDbType.Int), 0)))
            reportParameters.Add(New SqlParameter("@criProgramGroupID", DefaultIfEmpty(FixDataType(form("ProgramGroupID"), SqlDbType.Int), 0)))
            reportParameters.Add(New SqlParameter("@criProgramID", DefaultIfEmpty(FixDataType(form("ProgramID"), SqlDbType.Int), 0)))
            reportParameters.Add(New SqlParameter("@criVoucherDateFrom", DefaultIfEmpty(FixDataType(form("VoucherDateFrom"), SqlDbType.Date), DBNull.Value)))
            reportParameters.Add(New SqlParameter("@criVoucherDateTo", DefaultIfEmpty(FixDataType(form("VoucherDateTo"), SqlDbType.Date), DBNull.Value)))
            reportParameters.Add(New SqlParameter("@criProviderTypeID", DefaultIfEmpty(FixDataType(form("ProviderTypeIDs"), SqlDbType.NVarChar), DBNull.Value)))
            reportParameters.Add(New SqlParameter("@criDataSource", DefaultIfEmpty(FixDataType(form("DataSource"), SqlDbType.TinyInt), 1)))
            ' These three checkbox values are passed through exactly as posted, while ShowCriteria
            ' below goes through GetCheckboxValue.
            reportParameters.Add(New SqlParameter("@criExcludeProviders", form("ExcludeLicensedProvider")))
            reportParameters.Add(New SqlParameter("@criExcludeMailingAddress", form("ExcludeMailingAddress")))
            reportParameters.Add(New SqlParameter("@criDisplayDirectorName", form("DisplayDirectorName")))

            ' Holds report-level values kept apart from the stored procedure parameters and handed
            ' to the base class as AdditionalParameters.
            Dim p2 As New List(Of SqlParameter)
            p2.Add(New SqlParameter("_ShowCriteria", GetCheckboxValue(form("ShowCriteria"))))


            ' All of these inherited properties must be set before Preview is called, since that
            ' call receives no criteria of its own.
            CriteriaData = form

            StoredProcedureName = "srptAB378"
            Parameters = reportParameters.ToArray()
            AdditionalParameters = p2.ToArray()
            FileName = "SubsidizedProviderReport"
            Timeout = 3600
            Report = New AB378Report()
            RunOnReportServer = True

            ' A field posted more than once arrives comma-joined, such as "2,2", so only the first
            ' value is read: 1 calls Preview(True, 1, True) and 2 calls Preview(True, 2, False).
            If Not form("isExcelExport") Is Nothing Then

                Dim myArray As String() = form("isExcelExport").ToString().Split(",")
                If myArray(0) = 1 Then
                    Return Preview(True, myArray(0), True)
                ElseIf myArray(0) = 2 Then
                    Return Preview(True, myArray(0), False)
                End If

            Else
                Return Preview(False, 0, False)
            End If


        End Function

        Function Export(form As System.Web.Mvc.FormCollection) As ActionResult
            Dim reportParameters As New List(Of SqlParameter)
            reportParameters.Add(New SqlParameter("@criDivisionID", DefaultIfEmpty(FixDataType(form("DivisionID"), SqlDbType.Int), 0)))
            reportParameters.Add(New SqlParameter("@criProgramGroupID", DefaultIfEmpty(FixDataType(form("ProgramGroupID"), SqlDbType.Int), 0)))
            reportParameters.Add(New SqlParameter("@criProgramID", DefaultIfEmpty(FixDataType(form("ProgramID"), SqlDbType.Int), 0)))
            reportParameters.Add(New SqlParameter("@criVoucherDateFrom", DefaultIfEmpty(FixDataType(form("VoucherDateFrom"), SqlDbType.Date), DBNull.Value)))
            reportParameters.Add(New SqlParameter("@criVoucherDateTo", DefaultIfEmpty(FixDataType(form("VoucherDateTo"), SqlDbType.Date), DBNull.Value)))
            reportParameters.Add(New SqlParameter("@criProviderTypeID", DefaultIfEmpty(FixDataType(form("ProviderTypeIDs"), SqlDbType.NVarChar), DBNull.Value)))
            reportParameters.Add(New SqlParameter("@criDataSource", DefaultIfEmpty(FixDataType(form("DataSource"), SqlDbType.TinyInt), 1)))
            reportParameters.Add(New SqlParameter("@criExport", DefaultIfEmpty(FixDataType(form("Export"), SqlDbType.Int), DBNull.Value)))
            reportParameters.Add(New SqlParameter("@criExcludeProviders", form("ExcludeLicensedProvider")))
            reportParameters.Add(New SqlParameter("@criExcludeMailingAddress", form("ExcludeMailingAddress")))
            reportParameters.Add(New SqlParameter("@criDisplayDirectorName", form("DisplayDirectorName")))

            Dim db = New DatabaseUtilities("CAREReports")
            Dim ds = db.ExecuteProcedureReturnDataSet("srptAB378", reportParameters.ToArray())

            ' Create Text
            Dim lineList As New List(Of String)
            ' Each row of the first result table becomes one line: values in column order,
            ' separated by tabs, upper-cased, with no header line. A row (12, "Smith", DBNull)
            ' gives "12<tab>SMITH<tab>", because a null value converts to an empty string.
            For Each r As DataRow In ds.Tables(0).Rows
                Dim line = ""
                For Each col As DataColumn In ds.Tables(0).Columns
                    If Not col.Ordinal = 0 Then
                        line = line + vbTab
                    End If
                    line = line + r(col.ColumnName).ToString.ToUpper()
                Next
                lineList.Add(line)
            Next

            ' Only the built strings are needed after this point, so the data set is released
            ' before the text is assembled.
            ds.Dispose()
            ' Convert the text to UTF-8 bytes
            Dim reportText = ""
            ' Lines are joined with Environment.NewLine, with no trailing newline after the last
            ' line.
            For Each line In lineList
                If Not reportText = "" Then
                    reportText += System.Environment.NewLine
                End If
                reportText += line
            Next
            ' Encoding.UTF8.GetBytes writes no byte order mark, so the file holds only the report
            ' text.
            Dim byteArr As Byte() = System.Text.Encoding.UTF8.GetBytes(reportText)

            Dim exportFileName As String = ""
            ' A name is built only when a start date was posted; the month and year come from that
            ' date, parsed by CDate, and a blank DivisionID becomes 0.
            If Not form("VoucherDateFrom") = "" Then
                Dim txtMonth = CDate(form("VoucherDateFrom")).Month
                Dim txtYear = CDate(form("VoucherDateFrom")).Year
                exportFileName = GetFileName(If(form("DivisionID") = "", 0, CInt(form("DivisionID"))), txtMonth, txtYear)
            End If

            ' Without a start date the download falls back to SubsidizedProviderReport.txt.
            Return File(byteArr, "text/plain", If(exportFileName = "", "SubsidizedProviderReport.txt", exportFileName))

        End Function


        ''' <summary>
        ''' The id is a division ID. The division lookup sits outside the Try, so errors there are
        ''' not turned into an ErrorSummary. An id with no matching division, such as 0, is shown as
        ''' "All" with ID 0.
        ''' </summary>
        Function ModifyHeader(id As Integer) As ActionResult
            Dim headerRecord As SubsidizedProviderReportHeader
            Dim division = CAREDataRepository.Divisions().Where(Function(e) e.ID = id).FirstOrDefault
            Try
                headerRecord = HeaderRepository.Find(id)

                ' When no header exists yet, an unsaved record from New(id) is shown so the form
                ' can still be filled in.
                If IsNothing(headerRecord) Then
                    headerRecord = HeaderRepository.[New](id)
                End If

                If Not division Is Nothing Then
                    ViewData("DivisionName") = division.Name
                    ViewData("DivisionID") = division.ID
                Else
                    ViewData("DivisionName") = "All"
                    ViewData("DivisionID") = 0
                End If

                Return View("Header", headerRecord)

            Catch ex As Exception
                ViewData("ErrorSummary") = ex.Message
                Return View("Header", New SubsidizedProviderReportHeader())
            End Try
        End Function

        ''' <summary>
        ''' Looks up or creates the header for the division, binds the posted fields, then calls
        ''' Create for a new record or Update for an existing one, as chosen by isNewCounty.
        ''' </summary>
        Function SaveHeader(id As Long, formData As FormCollection) As ActionResult
            Dim isNewCounty = False
            Dim headerRecord As SubsidizedProviderReportHeader

            Dim ClientSideValidations As New List(Of ModelValidation.ValidationBase)
            ' Replaces the date rules set in OnActionExecuting with an empty list, because the
            ' Header view has no voucher date fields to check.
            ViewData("ClientSideValidations") = ClientSideValidations

            Try
                headerRecord = HeaderRepository.Find(id)

                If IsNothing(headerRecord) Then
                    headerRecord = HeaderRepository.[New](id)
                    isNewCounty = True
                End If

            Catch ex As ModelValidation.ModelValidationException
                ProcessValidationErrors(ex, HeaderRepository)
                Return View("Header", New SubsidizedProviderReportHeader())

            Catch ex As Exception
                ViewData("ErrorSummary") = ex.Message
                Return View("Header", New SubsidizedProviderReportHeader())

            End Try

            ' When binding fails, a model-level error is added and the record is shown again with
            ' the values the user posted.
            If UpdateHeaderInformation(formData, headerRecord) Then
                Try
                    If isNewCounty Then
                        HeaderRepository.Create(headerRecord)
                    Else
                        HeaderRepository.Update(headerRecord)
                    End If

                    DisplayNotice("Header was successfully updated.")
                    Return View("Header", headerRecord)

                Catch ex As ModelValidation.ModelValidationException
                    ProcessValidationErrors(ex, HeaderRepository)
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

        Private Function UpdateHeaderInformation(formData As FormCollection, ByRef headerRecord As SubsidizedProviderReportHeader) As Boolean
            ' Only DivisionID and VendorNumber are copied from the form; every other property
            ' keeps the value it had from Find or New.
            Return TryUpdateModel(headerRecord, {"DivisionID", "VendorNumber"}, formData.ToValueProvider)
        End Function


        ''' <summary>
        ''' Builds "VVVV_MMYYYY.txt", where VVVV is the division's vendor number padded or cut to
        ''' four characters and MM is the month as two digits.
        ''' </summary>
        Function GetFileName(ByVal divisionID As Integer, ByVal month As Byte, ByVal year As Integer) As String
            Dim resultFileName = ""
            Dim divCode As String = ""

            Dim header = HeaderRepository.Find(divisionID)

            If Not header Is Nothing Then
                divCode = header.VendorNumber
            End If

            ' Padding with zeros and keeping four characters turns "57" into "5700", "123456" into
            ' "1234", and a missing header into "0000".
            divCode = Left(divCode + "0000", 4)

            ' Prefixing "0" and keeping the last two characters turns month 7 into "07" and leaves
            ' month 12 as "12".
            Dim monthYear As String = Right("0" + month.ToString, 2) + year.ToString

            resultFileName = String.Format("{0}_{1}.txt", divCode, monthYear)

            Return resultFileName

        End Function


    End Class


End Namespace
