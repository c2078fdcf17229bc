Imports System.Web.Mvc
Imports CAREData
Imports CAREData.ModelValidation
Imports CAREData.ModelValidation.Validations

Namespace CAREWeb.Areas.Reports.Controllers
    Public Class CDD801AReportController
        Inherits ReportController

        Dim HeaderRepository As CDD801AReportHeaderRepository

        Protected Overrides Sub OnActionExecuting(filterContext As System.Web.Mvc.ActionExecutingContext)
            MyBase.OnActionExecuting(filterContext)

            HeaderRepository = CAREDataRepository.CDD801AReportHeaderRepository()

            ObjectName = "CDD801AReport"
            SetSecurityInformation()

            Validator.Validations.Add(New ValidateNotEmptyListItem("DivisionID", "You must select a division."))
            Validator.Validations.Add(New ValidateNotEmptyListItem("ProgramGroupID", "You must select a program group."))
            Validator.Validations.Add(New ValidateNotEmptyListItem("Month", "You must select a month."))
            Validator.Validations.Add(New ValidateNotEmptyListItem("Year", "You must select a year."))
            Validator.Validations.Add(New ValidateNotEmptyListItem("DataSource", "You must select a data source."))
            ViewData("ClientSideValidations") = Validator.ClientSideValidations()
        End Sub

        Function Index() As ActionResult
            Try
                CAREDataRepository.CheckSecurityRightsReport()

                Return View()
            Catch excpError As ModelValidationException
                ProcessValidationErrors(excpError, CAREDataRepository)
                DisplayNotice(excpError.Message)
                Return View("Error")
            End Try
        End Function

        Function DisplayReport(form As FormCollection) As ActionResult
            Dim AdditionalParameters As New List(Of System.Data.SqlClient.SqlParameter)

            AdditionalParameters.Add(New System.Data.SqlClient.SqlParameter("_ReportMonthYear", form("Month").ToString() & "/" & form("Year").ToString()))
            AdditionalParameters.Add(New System.Data.SqlClient.SqlParameter("_SMILabel", String.Format("Inc > {0}%", CAREDataRepository.GetSystemOption("801ASMI").ToString())))

            Dim StrVendorNumber As String = ""
            Dim ThisRecord As CDD801AReportHeader = HeaderRepository.Find(form("DivisionID"))
            If Not ThisRecord Is Nothing Then
                StrVendorNumber = ThisRecord.VendorNumber
            End If
            AdditionalParameters.Add(New System.Data.SqlClient.SqlParameter("_VendorNumber", StrVendorNumber))

            Report = New CDD801AReport
            CriteriaData = form
            StoredProcedureName = "srptCDD801A_Export"
            Me.Parameters = SetCriteria(form).ToArray
            Me.AdditionalParameters = AdditionalParameters.ToArray
            FileName = "CDD801AReport"
            Timeout = 3600
            RunOnReportServer = True

            If form("isExcelExport") IsNot Nothing Then
                Dim arryOptions As String() = form("isExcelExport").ToString.Split(",")

                If arryOptions(0) = 1 Then
                    Return Preview(True, arryOptions(0), True)
                ElseIf arryOptions(0) = 2 Then
                    Return Preview(True, arryOptions(0), False)
                End If
            Else
                Return Preview()
            End If
        End Function

        Function Export(form As FormCollection) As ActionResult
            ' Give it the criteria being used by this form.
            Dim Parameters As List(Of System.Data.SqlClient.SqlParameter) = SetCriteria(form)

            Dim StrVendorNumber As String = ""
            Dim ThisRecord As CDD801AReportHeader = HeaderRepository.Find(form("DivisionID"))
            If Not ThisRecord Is Nothing Then
                StrVendorNumber = ThisRecord.VendorNumber
            End If

            Dim strHeaderMonthYear As String = Right("0" & form("Month").ToString, 2) & "/" & form("Year").ToString
            If Len(Nz(StrVendorNumber, "")) = 4 Then
                strHeaderMonthYear = strHeaderMonthYear & vbTab & StrVendorNumber & "000"
            Else
                strHeaderMonthYear = strHeaderMonthYear & vbTab & StrVendorNumber
            End If

            ' Run a procedure to pull the data.
            Dim DB As New CAREData.DatabaseUtilities("CAREReports")
            Dim ReportData As DataSet = DB.ExecuteProcedureReturnDataSet("srptCDD801A_Export", 3600, Parameters.ToArray)

            ' Pull all of the data from the resultset and create the export file content.
            Dim FileLines As New List(Of String)
            For Each Row As DataRow In ReportData.Tables(0).Rows
                Dim StrLine As String = strHeaderMonthYear
                For Each Column As DataColumn In ReportData.Tables(0).Columns
                    StrLine = StrLine & vbTab & Row(Column.ColumnName).ToString.ToUpper
                Next
                FileLines.Add(StrLine)
            Next

            ' Get rid of this as it is very memory intensive.
            ReportData.Dispose()

            ' Join the lines into the export file content.
            Dim FileContent As String = ""
            For Each Line As String In FileLines
                If FileContent <> "" Then FileContent = FileContent & System.Environment.NewLine
                FileContent = FileContent & Line
            Next

            ' Convert the content to bytes.
            Dim FileStreamBytes As Byte() = System.Text.Encoding.UTF8.GetBytes(FileContent)

            ' Get the name of the file.
            Dim FileName As String = form("FileName")
            If FileName = "" Then FileName = "801AExport.txt"

            ' Figure out the content type of the file being exported.
            Dim contentType As String = ""
            Dim FileExtension As String = Right(FileName, 3)
            If FileExtension = "csv" Then
                contentType = "text/csv"
            Else
                contentType = "text/plain"
            End If

            Return File(FileStreamBytes, contentType, FileName)
        End Function

        Function SetCriteria(form As FormCollection) As List(Of System.Data.SqlClient.SqlParameter)
            Return New List(Of System.Data.SqlClient.SqlParameter) From {
                New System.Data.SqlClient.SqlParameter("@criDivisionID", DefaultIfEmpty(FixDataType(form("DivisionID"), SqlDbType.Int), 0)),
                New System.Data.SqlClient.SqlParameter("@criProgramGroupID", DefaultIfEmpty(FixDataType(form("ProgramGroupID"), SqlDbType.Int), 0)),
                New System.Data.SqlClient.SqlParameter("@criDataSource", DefaultIfEmpty(FixDataType(form("DataSource"), SqlDbType.Int), 1)),
                New System.Data.SqlClient.SqlParameter("@criStartDate", DateSerial(form("Year"), form("Month"), 1)),
                New System.Data.SqlClient.SqlParameter("@criStopDate", LastDayOfMonth(DateSerial(form("Year"), form("Month"), 1))),
                New System.Data.SqlClient.SqlParameter("@criExcludePrivate", form("ExcludePrivateFamilies")),
                New System.Data.SqlClient.SqlParameter("@criIncludeChild", True)
            }
        End Function

        Function ModifyHeader(id As Integer) As ActionResult
            Try
                ' See if there is an existing record.
                Dim HeaderRecord = HeaderRepository.Find(id)

                ' If no record, set one up to be returned.
                If IsNothing(HeaderRecord) Then
                    HeaderRecord = HeaderRepository.[New](id)
                End If

                ' Send the record over to the view.
                Return View("Header", HeaderRecord)
            Catch excpError As Exception
                ' Show the error instead of an empty record.
                DisplayNotice(excpError.Message)
                Return View("Error")
            End Try
        End Function

        Function SaveHeader(formData As FormCollection) As ActionResult
            Dim IsNew As Boolean = False
            Dim intDivisionID As Integer = formData("DivisionID")
            Dim record As CDD801AReportHeader

            ' Create the validation object that will be used to house any field errors.
            Dim ValidationList As New List(Of ValidationBase)
            ViewData("ClientSideValidations") = ValidationList

            Try
                ' Get the existing record 
                record = HeaderRepository.Find(intDivisionID)

                ' If the existing record isn't there, create a new one.
                If IsNothing(record) Then
                    record = HeaderRepository.[New](intDivisionID)
                    IsNew = True
                End If
            Catch excpValidation As ModelValidationException
                ' process validation errors
                ProcessValidationErrors(excpValidation, HeaderRepository)

                ' Send an empty record back to the view.
                Return View("Header", New CDD801AReportHeader)
            Catch excpError As Exception

                ' add the friendly message to view data
                ViewData("ErrorSummary") = excpError.Message

                ' Send an empty record back to the view.
                Return View("Header", New CDD801AReportHeader)
            End Try

            ' Try to save the header here.
            If UpdateHeaderInformation(formData, record) Then

                Try
                    ' If this is a new record save it.
                    If IsNew Then
                        HeaderRepository.Create(record)
                    Else    ' Existing record update it.
                        HeaderRepository.Update(record)
                    End If

                    ' Send the record back for view.
                    Return View("Header", record)
                Catch excpValidation As ModelValidationException
                    ' process validation errors
                    ProcessValidationErrors(excpValidation, HeaderRepository)

                    ' Send the record back for view.
                    Return View("Header", record)
                Catch excpError As Exception

                    ' add the friendly message to view data
                    ViewData("ErrorSummary") = excpError.Message

                    ' Send the record back for view.
                    Return View("Header", record)
                End Try
            Else
                ModelState.AddModelError("message", "There was an error updating the header information.  Please review the errors below.")

                ' Spit the record back out with what they had input.
                Return View("Header", record)
            End If
        End Function

        Private Function UpdateHeaderInformation(formData As FormCollection, ByRef headerRecord As CDD801AReportHeader) As Boolean
            ' return based upon whether we had any validation errors during TryUpdateModel
            Return TryUpdateModel(headerRecord, {"VendorNumber"}, formData.ToValueProvider)
        End Function

        <HttpGet>
        Function GetFileName(divisionID As Integer, month As Byte, year As Integer) As JsonResult
            Dim StrVendorNumber As String = ""
            Dim ThisRecord As CDD801AReportHeader = HeaderRepository.Find(divisionID)
            If Not ThisRecord Is Nothing Then
                StrVendorNumber = ThisRecord.VendorNumber
            End If

            StrVendorNumber = Left(StrVendorNumber & "0000000", 7)

            Dim strMonthYear As String = Right("0" & month.ToString, 2) & year.ToString
            Return Json(New With {.fileName = String.Format("{0}_{1}.txt", StrVendorNumber, strMonthYear)}, JsonRequestBehavior.AllowGet)
        End Function

    End Class
End Namespace
