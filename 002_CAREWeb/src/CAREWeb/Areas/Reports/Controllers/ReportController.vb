' Serves report previews and downloads. Each report action first sets the report, stored
' procedure, parameters, criteria and file name on the controller, then calls Preview, which
' validates the criteria, runs the procedure and either builds a delimited text file from the
' first result table or binds the data to an ActiveReports section report and exports it as PDF,
' Excel, Word or RTF. OnActionExecuting creates the per-request repository and Validator state
' that Preview and the security setup rely on. Small JSON endpoints fill criteria drop-downs, and
' date helpers derive month and fiscal-year bounds for criteria.
Imports System.IO
Imports System.Web.Mvc
Imports CAREData
Imports GrapeCity.ActiveReports.Export.Pdf.Section
Imports GrapeCity.ActiveReports.Export.Excel.Section
Imports GrapeCity.ActiveReports.Export.Word.Section
Imports GrapeCity.ActiveReports

Namespace CAREWeb.Areas.Reports.Controllers
    Partial Public Class ReportController
        Inherits SecureController

        ''' <summary>
        ''' Created fresh in OnActionExecuting for the current user, so it is only usable inside an
        ''' action.
        ''' </summary>
        Public Property CAREDataRepository As CAREDataRepository
        Public Property ObjectName As String

        ''' <summary>
        ''' Report, StoredProcedureName and Parameters must be set before Preview runs, since
        ''' Preview iterates Parameters and binds data to Report.
        ''' </summary>
        Public Property Report As GrapeCity.ActiveReports.SectionReport
        Public Property StoredProcedureName As String
        Public Property Timeout As Integer?
        Public Property Parameters As SqlClient.SqlParameter()
        ''' <summary>
        ''' Optional extras that are passed to the report only, never to the stored procedure.
        ''' </summary>
        Public Property AdditionalParameters As SqlClient.SqlParameter()
        Public Property CriteriaData As Object
        Public Property FileName As String
        Public Property RunOnReportServer As Boolean = False
        ''' <summary>
        ''' An empty string means Specialists applies no per-user restriction.
        ''' </summary>
        Public Property RestrictSpecialistByUserSecurityObject As String = ""

        Private Log As log4net.ILog

        ''' <summary>
        ''' The list that ProcessCriteriaErrors publishes to the view as ValidationErrors.
        ''' </summary>
        Protected CriteriaErrors As New List(Of ControllerValidationHelpers.ClientSideValidationError)()

        ''' <summary>
        ''' The base call runs first so culture is set, then the repository is created and made
        ''' primary before the validator's client-side rules and the user agent are exposed to the
        ''' views.
        ''' </summary>
        Protected Overrides Sub OnActionExecuting(filterContext As System.Web.Mvc.ActionExecutingContext)
            MyBase.OnActionExecuting(filterContext) ' Calls the base class OnActionExecuting method so current culture is maintained
            CAREDataRepository = New CAREDataRepository(_CAREContext, User.Identity.Name)
            SetPrimaryRepository(CAREDataRepository)
            Dim validations As New List(Of CAREData.ModelValidation.ValidationBase)()
            validations.AddRange(Validator.ClientSideValidations())
            ViewData("ClientSideValidations") = validations
            ViewData("UserAgent") = Request.Headers("User-Agent")
        End Sub

        ''' <summary>
        ''' When validation failed, the validator's encoded errors are appended to ValidationErrors;
        ''' CriteriaErrors is always published.
        ''' </summary>
        Protected Sub ProcessCriteriaErrors()
            If Not Validator.IsValid Then ValidationErrors.AddRange(EncodeValidationErrors(Validator.ValidationErrors()))
            ViewData("ValidationErrors") = CriteriaErrors
        End Sub

        Protected Sub SetSecurityInformation()
            SetSecurityInformation(ObjectName)
        End Sub

        Protected Sub SetSecurityInformation(objectName As String)
            SetSecurityInformation(objectName, "You do not have the appropriate rights to view this report.")
        End Sub

        Protected Sub SetSecurityInformation(ObjectName As String, CannotViewMessage As String)
            'Do not call CanView here. This is called at the beginning of the action. If the user
            'does not have rights we want to throw the typical 403 error (rather than just a dismissible error
            'message). The code to throw the 403 error is in the Load method of the .aspx.vb 
            CAREDataRepository.ObjectName = ObjectName
            CAREDataRepository.CannotViewMessage = CannotViewMessage
            ' ObjectName must be assigned before this lookup, because the rights are fetched by
            ' the repository's ObjectName rather than by the parameter.
            CAREDataRepository.Rights = CAREDataRepository.SecurityRepository.FindObjectRights(CAREDataRepository.ObjectName)

            ' The security validator is built from those rights and registered with the
            ' repository's validators, so later repository validation includes the rights check.
            CAREDataRepository.SecurityValidations = New ModelValidation.SecurityValidator(CAREDataRepository, CAREDataRepository.ObjectName, CAREDataRepository.Rights, "")
            CAREDataRepository.Validators.Add(CAREDataRepository.SecurityValidations)
        End Sub

        Public Function Preview(Optional noValidation As Boolean = False,
    Optional isExcelExport As Integer = 0, Optional exportFile As Boolean = False) As ActionResult

            ' One stream serves every export format; pdf is also reused by the error reports
            ' below.
            Dim rs As New MemoryStream()
            Dim pdf As New PdfExport()
            Dim xls As New XlsExport()
            Dim doc As New RtfExport()

            ' noValidation skips the criteria check entirely; otherwise a failed Validate falls
            ' through to the error partial view.
            If noValidation OrElse Validator.Validate(CriteriaData) Then

                Dim logger As log4net.ILog
                logger = log4net.LogManager.GetLogger(System.Reflection.MethodBase.GetCurrentMethod().DeclaringType)

                ' Builds text such as "EXEC proc @A = 5, @B = NULL"; Left then trims the trailing
                ' ", ".
                Dim storedProcedureParameterSQl As String = "EXEC " & StoredProcedureName & " "
                For Each param As SqlClient.SqlParameter In Parameters
                    storedProcedureParameterSQl &= param.ParameterName & " = " & DefaultIfEmpty(param.Value, "NULL").ToString() & ", "
                Next
                storedProcedureParameterSQl = Left(storedProcedureParameterSQl, Len(storedProcedureParameterSQl) - 2)

                ' Each SQL parameter is mirrored as a report parameter holding its value as a
                ' string, with PromptUser off so rendering never asks for input.
                For Each param As SqlClient.SqlParameter In Parameters
                    Report.Parameters.Add(New GrapeCity.ActiveReports.SectionReportModel.Parameter() _
                      With {.Key = param.ParameterName, .Type = param.SqlDbType, .Value = CStr(DefaultIfEmpty(param.Value, "")), .PromptUser = False})
                Next
                If AdditionalParameters IsNot Nothing Then
                    For Each param As SqlClient.SqlParameter In AdditionalParameters
                        Report.Parameters.Add(New GrapeCity.ActiveReports.SectionReportModel.Parameter() _
                      With {.Key = param.ParameterName, .Type = param.SqlDbType, .Value = CStr(DefaultIfEmpty(param.Value, "")), .PromptUser = False})
                    Next
                End If

                Dim dbUtil As DatabaseUtilities
                ' Reports run either on the repository's own connection or on the connection named
                ' CAREReports.
                If Not RunOnReportServer Then
                    Dim ec = CAREDataRepository.Entities.Connection
                    dbUtil = New DatabaseUtilities(ec)
                Else
                    dbUtil = New DatabaseUtilities("CAREReports")
                End If
                ' The file export path skips the report entirely and turns the first result table
                ' into text.
                If exportFile Then

                    Dim ds = dbUtil.ExecuteProcedureReturnDataSet(StoredProcedureName, Timeout, GetUserID(), Parameters.ToArray())
                    Dim MyStringList = New List(Of String)
                    ' A header line is built alongside every data row. For columns A and B holding
                    ' 1 and "x,y", the lines are "A<tab>,B<tab>," and "1,""x,y""".
                    For Each row As DataRow In ds.Tables(0).Rows
                        Dim sb As String = ""
                        Dim hd As String = ""
                        Dim coma As String = ""
                        For Each column As DataColumn In ds.Tables(0).Columns
                            If column.Ordinal > 0 Then sb = sb & ","
                            Dim i As Integer = column.Ordinal
                            hd = hd & String.Format("{0}{1}", column.ColumnName.ToString(), vbTab) & ","

                            ' Non-null date values use CStr's culture formatting; all other values
                            ' have each whitespace character turned into a space and are wrapped
                            ' in quotes if they contain a comma.
                            If (column.DataType.Name = "DateTime" Or column.DataType.Name = "Date") And Not row(column.ColumnName) Is DBNull.Value Then
                                coma = CStr(row(column.ColumnName))
                            Else
                                coma = System.Text.RegularExpressions.Regex.Replace(row(column.ColumnName).ToString(), "\s", " ")
                                If coma.IndexOf(",") >= 0 Then
                                    coma = """" & coma & """"
                                End If
                            End If
                            sb = sb & coma
                        Next
                        ' The header is added once per row; Distinct below keeps only its first
                        ' occurrence, so it appears once at the top. With no rows the result is
                        ' empty.
                        MyStringList.Add(hd)
                        MyStringList.Add(sb)
                    Next
                    Dim CsvStr As String = ""
                    For Each str As String In MyStringList.Distinct()
                        Dim str1 As String = str
                        str1 = str1.Replace(vbNewLine, "")
                        ' Lines are joined with newlines, with none after the last.
                        If CsvStr <> "" Then CsvStr = CsvStr & Environment.NewLine
                        CsvStr = CsvStr & str1
                    Next
                    Dim csvData As Byte() = System.Text.Encoding.UTF8.GetBytes(CsvStr)
                    ' Code 1 yields a .csv with the text/csv type; any other value yields the same
                    ' bytes as a .txt.
                    If isExcelExport = 1 Then
                        Return File(csvData, "text/csv", "Export-" & FileName & ".csv")
                    End If
                    Return File(csvData, "text/plain", "Export-" & FileName & ".txt")
                Else
                    Dim ds As DataSet
                    ds = dbUtil.ExecuteProcedureReturnDataSet(StoredProcedureName, Timeout, GetUserID(), Parameters)

                    If ds IsNot Nothing Then
                        Try
                            ' An empty first table renders the NoDataReport in place of the
                            ' requested report, which then goes through the same export below.
                            If ds.Tables(0).Rows.Count > 0 Then

                                Report.DataSource = ds
                                ' The data member is the literal TableName.
                                Report.DataMember = "TableName"
                                ' The cache folder is a Temp folder beside the folder holding the
                                ' assembly. For example, an assembly in ...\site\bin caches to
                                ' ...\site\Temp (with this system's path separator).
                                Dim sCurDir As String = System.IO.Path.GetDirectoryName(New Uri(System.Reflection.Assembly.GetExecutingAssembly().CodeBase).LocalPath)
                                Dim sDir As String = New Uri(sCurDir.Substring(0, sCurDir.LastIndexOf(IO.Path.DirectorySeparatorChar)) & IO.Path.DirectorySeparatorChar & "Temp").LocalPath
                                Report.Document.CacheToDiskLocation = sDir

                                Report.Document.CacheToDisk = True

                                'Ensure the 'Print Immediately dialog does not open when we call Expost with a printer
                                ' so the report render/Pdf export will complete fully
                                Report.Script = String.Empty
                                Report.Document.Printer.PrinterName = ""
                                Report.Run(False)
                            Else
                                Report = New NoDataReport()

                                Report.Run()
                            End If

                            ' Codes 1, 2 and 3 write Xls, .doc and .rtf bytes straight into the
                            ' response instead of returning a result; codes 2 and 3 both use
                            ' RtfExport and differ only in the file extension. Every other value
                            ' produces a PDF.
                            If isExcelExport = 1 Then
                                xls.Export(Report.Document, rs)
                                xls.Dispose()
                                ' The exporter and report are disposed after the export, because
                                ' the bytes already sit in rs.
                                Report.Document.Dispose()
                                Report.Dispose()
                                Response.ContentType = "application/Xls"
                                Response.AddHeader("content-disposition", "attachment; filename=" & FileName & ".Xls")
                                Response.BinaryWrite(rs.ToArray())
                            ElseIf isExcelExport = 2 Then
                                doc.Export(Report.Document, rs)
                                doc.Dispose()
                                Report.Document.Dispose()
                                Report.Dispose()
                                Response.ContentType = "application/msword"
                                Response.AddHeader("content-disposition", "attachment; filename=" & FileName & ".doc")
                                Response.BinaryWrite(rs.ToArray())
                            ElseIf isExcelExport = 3 Then
                                doc.Export(Report.Document, rs)
                                doc.Dispose()
                                Report.Document.Dispose()
                                Report.Dispose()
                                Response.ContentType = "application/msword"
                                Response.AddHeader("content-disposition", "attachment; filename=" & FileName & ".rtf")
                                Response.BinaryWrite(rs.ToArray())
                            Else
                                If pdf Is Nothing Then
                                    pdf = New PdfExport()
                                End If

                                'Ensure that no fonts are embedded into the PDF. Read-To-Me  function in CARE fails when long and complex
                                'reports are embedded with fonts. Without embedded fonts the report renders as expected.
                                pdf.NeverEmbedFonts = ""

                                pdf.Export(Report.Document, rs)
                                pdf.Dispose()
                                Report.Document.Dispose()
                                Report.Dispose()

                                ' Export leaves the stream at its end, and FileStreamResult copies
                                ' from the current position, so it must be rewound first.
                                rs.Position = 0
                                ' The PDF is served inline under the fixed name Report.pdf, so
                                ' FileName does not apply here.
                                HttpContext.Response.AppendHeader("x-frame-options", "SAMEORIGIN")
                                HttpContext.Response.AppendHeader("Content-Disposition", "inline; filename=Report.pdf")
                                HttpContext.Response.AppendHeader("Content-Length", rs.Length.ToString())
                                ' The response cookie fileDownloaded is set to true, either by
                                ' updating the existing entry or by adding a new one.
                                If Not HttpContext.Response.Cookies("fileDownloaded") Is Nothing Then
                                    HttpContext.Response.Cookies("fileDownloaded").Value = "true"
                                Else
                                    HttpContext.Response.SetCookie(New System.Web.HttpCookie("fileDownloaded", "true"))
                                End If

                                Return New FileStreamResult(rs, "application/pdf")
                            End If

                        Catch ex As OutOfMemoryException
                            ' Running out of memory while rendering or exporting returns a
                            ' NoMemoryReport PDF instead.
                            Dim errorNoMemory = New NoMemoryReport()
                            errorNoMemory.Run()
                            pdf.Export(errorNoMemory.Document, rs)
                            Return New FileStreamResult(rs, "application/pdf")
                        End Try
                    Else
                        ' A Nothing dataset from the procedure call returns the
                        ' ExceptionErrorReport as an inline PDF.
                        Dim exceptionReport = New ExceptionErrorReport()
                        exceptionReport.Run()
                        pdf.Export(exceptionReport.Document, rs)
                        pdf.Dispose()
                        exceptionReport.Document.Dispose()
                        exceptionReport.Dispose()
                        rs.Position = 0
                        HttpContext.Response.AppendHeader("x-frame-options", "SAMEORIGIN")
                        HttpContext.Response.AppendHeader("Content-Disposition", "inline; filename=Report.pdf")

                        HttpContext.Response.AppendHeader("Content-Length", rs.Length.ToString())
                        Return New FileStreamResult(rs, "application/pdf")
                    End If
                End If

            Else
                ' Validator's errors go under a fixed heading, and only the partial error view is
                ' returned.
                ProcessValidationErrors("There was a problem with the criteria you submitted:", Validator)
                Return PartialView("ReportCriteriaErrors")
            End If

        End Function

        ''' <summary>
        ''' Collects the validation rules for report criteria, and Validate applies them all to the
        ''' submitted form object.
        ''' </summary>
        Public Class ReportValidator
            Inherits ModelValidation.ValidatorBase
            Implements ModelValidation.ICustomEntityValidator(Of Object)

            Public Sub New()
                Validations = New List(Of ModelValidation.ValidationBase)()
            End Sub

            Public FormData As Object

            Public Overloads Function Validate(ByRef FormData As Object) As Boolean Implements ModelValidation.ICustomEntityValidator(Of Object).Validate
                Me.FormData = FormData
                ' Every rule runs, without stopping at the first failure, so each one can record
                ' its own errors. IsValid is only ever set to False here; a passing run keeps its
                ' earlier value.
                For Each validation In Validations
                    If Not validation.Validate(Me.FormData) Then
                        IsValid = False
                    End If
                Next
                Return IsValid
            End Function

        End Class

        ''' <summary>
        ''' Shared by OnActionExecuting, which exposes its client-side rules, and by Preview, which
        ''' validates CriteriaData with it.
        ''' </summary>
        Public Validator As New ReportValidator()

        <HttpGet>
        Public Function Classrooms(Optional providerID As Integer = 0) As ActionResult
            Dim items As IEnumerable(Of Object) = New List(Of Object)
            items =
                (From e In CAREDataRepository.Entities.Classrooms
                         Where e.Provider.ID = providerID And providerID <> 0
                         Select New With {Key .id = e.ID, Key .name = e.Name}).OrderBy(Function(e) e.name).ToList()

            Return Json(items.ToList(), JsonRequestBehavior.AllowGet)
        End Function


        Public Function Specialists(ByVal IncludeInactive As Boolean) As ActionResult
            ' IncludeInactive sends status 2 to the repository, and otherwise status 1.
            Dim ActiveStatus = 1
            If IncludeInactive Then ActiveStatus = 2
            Dim RestrictUserID = 0
            ' If the configured security object cannot be viewed, the list is limited to the
            ' current user's ID.
            If RestrictSpecialistByUserSecurityObject <> "" Then
                Dim canSee As Boolean
                canSee = CAREDataRepository.SecurityRepository.FindObjectRights(RestrictSpecialistByUserSecurityObject).CanView

                If Not canSee Then
                    RestrictUserID = GetUserID()
                End If
            End If

            Dim specialistList As List(Of Specialist) = CAREDataRepository.Specialists(ActiveStatus, 0, RestrictUserID).AsQueryable().OrderBy(Function(l) l.LastName).ThenBy(Function(f) f.FirstName).ToList
            Dim items As New List(Of Object)()

            ' "All" (id 0) is offered only when the list is unrestricted.
            If RestrictUserID = 0 Then
                items.Add(New With {Key .id = 0, Key .name = "All"})
            End If

            For Each item In specialistList
                items.Add(New With {Key .id = item.ID, Key .name = String.Format("{0}, {1}", item.LastName, item.FirstName)})
            Next
            ' Json is called without AllowGet, so MVC refuses this result for GET requests.
            Return Json(New With {.specialist = items})
        End Function

        Public Function GetFirstDayOfMonth(month As Object, year As Object) As Date?
            ' Both parts must survive ReplaceValue's blank-to-Nothing check. Month 2 gives the
            ' first of February of the given year, and a non-numeric value fails the Integer
            ' conversion.
            If ReplaceValue(month, "", Nothing) IsNot Nothing And ReplaceValue(year, "", Nothing) IsNot Nothing Then
                Return New Date(CType(year, Integer), CType(month, Integer), 1)
            Else
                Return Nothing
            End If
        End Function

        Public Function GetLastDayOfMonth(month As Object, year As Object) As Date?
            'Subtract a day from the fist day of the next month
            If ReplaceValue(month, "", Nothing) IsNot Nothing And ReplaceValue(year, "", Nothing) IsNot Nothing Then
                ' For month 2 the first of March minus one day gives 28 or 29 February, so leap
                ' years need no special case.
                Return DateAdd(DateInterval.Day, -1, DateAdd(DateInterval.Month, 1, New Date(CType(year, Integer), CType(month, Integer), 1)))
            Else
                Return Nothing
            End If
        End Function

        Public Function GetFiscalYearStartDate() As Date
            Return GetFiscalYearStartDate(Date.Today)
        End Function

        ''' <summary>
        ''' Starting from the ProjectionStart option, the date moves in whole years. When
        ''' effectiveDate is earlier, stepping back stops at the latest anniversary on or before it.
        ''' When it is later, stepping forward passes it and one year back gives the anniversary
        ''' before it. An anniversary equal to effectiveDate lands a year earlier in that branch.
        ''' </summary>
        Public Function GetFiscalYearStartDate(effectiveDate As Date) As Date
            Dim retDate As Date

            Dim ec = CAREDataRepository.Entities.Connection
            Dim util = New CAREData.DatabaseUtilities(ec)
            retDate = util.GetSystemOption("ProjectionStart")

            If effectiveDate < retDate Then
                Do Until effectiveDate >= retDate
                    retDate = DateAdd(DateInterval.Year, -1, retDate)
                Loop
            ElseIf effectiveDate > retDate Then
                Do Until effectiveDate <= retDate
                    retDate = DateAdd(DateInterval.Year, 1, retDate)
                Loop
                retDate = DateAdd(DateInterval.Year, -1, retDate)
            End If
            Return retDate
        End Function

        Public Function GetFiscalYearStopDate() As Date
            Return GetFiscalYearStopDate(Date.Today)
        End Function

        ''' <summary>
        ''' Mirrors the start logic with ProjectionStop. When effectiveDate is earlier, it steps
        ''' back to the last anniversary on or before it and then adds a year. When it is later, it
        ''' steps forward to the first anniversary on or after it. An equal date returns the option
        ''' unchanged.
        ''' </summary>
        Public Function GetFiscalYearStopDate(effectiveDate As Date) As Date
            Dim retDate As Date
            Dim ec = CAREDataRepository.Entities.Connection
            Dim util = New CAREData.DatabaseUtilities(ec)
            retDate = util.GetSystemOption("ProjectionStop")

            If effectiveDate < retDate Then
                Do Until effectiveDate >= retDate
                    retDate = DateAdd(DateInterval.Year, -1, retDate)
                Loop
                retDate = DateAdd(DateInterval.Year, 1, retDate)
            ElseIf effectiveDate > retDate Then
                Do Until effectiveDate <= retDate
                    retDate = DateAdd(DateInterval.Year, 1, retDate)
                Loop
            End If
            Return retDate
        End Function


        ''' <summary>A CSV value, quoted (its quotes doubled) when it holds a comma, quote or line break.</summary>
        Protected Shared Function CsvField(value As String) As String
            ' For example, a"b,c becomes "a""b,c", while plain text is returned untouched.
            If value.IndexOfAny(New Char() {","c, """"c, ControlChars.Cr, ControlChars.Lf}) < 0 Then Return value
            Return """" & value.Replace("""", """""") & """"
        End Function
    End Class

End Namespace
