' Exports demographic rows as a downloadable text file rather than a rendered report.
' OnActionExecuting registers server validations for the division and the schedule effective date
' range, then publishes their client-side form to the view. Export builds its parameters through
' SetCriteria and runs the stored procedure directly through DatabaseUtilities. It then flattens
' the first result table into comma-separated lines and returns them as UTF-8 bytes, with a
' content type and file name chosen from the first isExcelExport value.
Imports System.Web.Mvc
Imports System.Data.SqlClient
Imports CAREData
Imports CAREWeb.Utilities
Imports System.Text
Imports CAREData.ModelValidation
Imports CAREData.ModelValidation.Validations
Imports CAREWeb.Altova.RaptorXML

Namespace CAREWeb.Areas.Reports.Controllers
    Public Class DemographicDataExportReportController
        Inherits ReportController

        Protected Overrides Sub OnActionExecuting(filterContext As System.Web.Mvc.ActionExecutingContext)
            MyBase.OnActionExecuting(filterContext)
            ObjectName = "DemographicDataExportReport"
            SetSecurityInformation()
            Validator.Validations.Add(New ValidateNotEmptyListItem("DivisionID", "You must select a division."))
            Validator.Validations.Add(New ValidateDate("ScheduleEffectiveDateFrom", "A valid schedule effective start date is required."))
            Validator.Validations.Add(New ValidateDate("ScheduleEffectiveDateTo", "A valid schedule effective stop date is required."))
            Validator.Validations.Add(New ValidateDateRange("ScheduleEffectiveDateFrom", "ScheduleEffectiveDateTo", "The schedule effective stop date must be on or after the schedule effective start date."))
            ' The client-side rules are generated from whatever validations exist at this point,
            ' so any new validation must be added above this line to reach the browser.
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
        ''' Missing or empty IDs fall back to 0, while the two dates fall back to DBNull.Value. The
        ''' procedure therefore receives NULL, not a zero date, when a date is absent.
        ''' </summary>
        Function SetCriteria(form As System.Web.Mvc.FormCollection) As List(Of SqlParameter)

            Dim criteria As New List(Of SqlParameter)

            criteria.Add(New SqlParameter("@criDivisionID", DefaultIfEmpty(FixDataType(form("DivisionID"), FixtureOptions.Int64), 0)))
            criteria.Add(New SqlParameter("@criProviderID", DefaultIfEmpty(FixDataType(form("ProviderID"), FixtureOptions.Int64), 0)))
            criteria.Add(New SqlParameter("@criClassroomID", DefaultIfEmpty(FixDataType(form("ClassroomID"), FixtureOptions.Int64), 0)))
            criteria.Add(New SqlParameter("@criProgramID", DefaultIfEmpty(FixDataType(form("ProgramID"), FixtureOptions.Int64), 0)))
            criteria.Add(New SqlParameter("@criProgramGroupID", DefaultIfEmpty(FixDataType(form("ProgramGroupID"), FixtureOptions.Int64), 0)))

            criteria.Add(New SqlParameter("@criScheduleEffectiveDateFrom", DefaultIfEmpty(FixDataType(form("ScheduleEffectiveDateFrom"), FixtureOptions.DateTime), DBNull.Value)))
            criteria.Add(New SqlParameter("@criScheduleEffectiveDateTo", DefaultIfEmpty(FixDataType(form("ScheduleEffectiveDateTo"), FixtureOptions.DateTime), DBNull.Value)))

            Return criteria
        End Function

        Function Export(form As System.Web.Mvc.FormCollection) As ActionResult
            'Get critera information from selection screen.
            Dim Criteria As List(Of SqlParameter) = SetCriteria(form)

            'What type of export? Comma (excelValue=1) or Word (excelValue=2)
            Dim strings As String() = form("isExcelExport").ToString().Split(",")

            'Set defaults
            Dim contenttype As String = Nothing
            Dim downloadname As String = Nothing

            Dim dataRet As DataSet
            Dim FileLines As List(Of String)

            Dim strFile As String

            'Run the procedure; the first table holds the export rows.
            Dim dbUtilities As New DatabaseUtilities(CType(CAREDataRepository.Entities.Connection, Data.Entity.Core.EntityClient.EntityConnection))
            dataRet = dbUtilities.ExecuteProcedureReturnDataSet("srptDemographicDataExport", CAREDataRepository.UserID, Criteria.ToArray)

            FileLines = New List(Of String)
            ' Each row becomes one line. started only turns True after the first non-RowID column
            ' is written, so leading RowID columns add nothing. For columns RowID, Name and Age
            ' and a row (5, Ann, 4), the line is Ann,4.
            For Each row As DataRow In dataRet.Tables(0).Rows
                Dim rowString As String = ""
                Dim started As Boolean = False
                For Each column As DataColumn In dataRet.Tables(0).Columns
                    If started Then
                        rowString &= ","
                    End If
                    If Not column.ColumnName.Contains("RowID") Then
                        ' Values are written through ToString, quoted when they hold a comma, quote or line break.
                        rowString &= CsvField(row(column.ColumnName).ToString)
                        started = True
                    End If
                Next
                FileLines.Add(rowString)
            Next
            ' The DataSet is disposed only after every row has been copied into FileLines and
            ' before the file text is built.
            dataRet.Dispose()


            'set up file contents
            strFile = ""
            ' Lines are joined with Environment.NewLine and the last line has no trailing newline.
            ' With no rows, the file is empty.
            For Each line As String In FileLines
                If strFile <> "" Then
                    strFile &= Environment.NewLine
                End If
                strFile &= line
            Next

            ' strings(0) is compared numerically, so "1" selects the .csv name and "2" the .doc
            ' name. Both choices send the same comma-separated text; only the content type and
            ' file name differ.
            If strings(0) = 1 Then
                'if selected a Comma Delimted (CSV) format
                contenttype = "text/csv"
                downloadname = "DemographicDataExportReport.csv"
            ElseIf strings(0) = 2 Then
                'if selected a Word (doc) format
                contenttype = "application/msword"
                downloadname = "DemographicDataExportReport.doc"
            End If


            ' Encoding.UTF8.GetBytes writes no byte order mark, so the file holds only the encoded
            ' text.
            Return File(System.Text.Encoding.UTF8.GetBytes(strFile), contenttype, downloadname)


        End Function

    End Class
End Namespace
