' Serves the independent contractor report. It offers a criteria page, a preview or spreadsheet
' built by the ReportController base from the srptIndependentContractors stored procedure, and a
' plain-text export. OnActionExecuting runs before every action and registers the form checks,
' which reach the view as client-side rules. DisplayReport only fills the base-class properties
' and hands off to Preview. Export calls its own procedure directly and streams the rows back as
' comma-separated text.
Imports CAREData
Imports CAREData.ModelValidation
Imports CAREData.ModelValidation.Validations
Imports System.Web.Mvc
Imports System.Data.SqlClient
Imports System.IO
Imports System.Text

Namespace CAREWeb.Areas.Reports.Controllers
Public Class IndependentContractorReportController
    Inherits ReportController

    Protected Overrides Sub OnActionExecuting(filterContext As System.Web.Mvc.ActionExecutingContext)
        MyBase.OnActionExecuting(filterContext)

        Me.ObjectName = "IndependentContractorReport"

        Me.SetSecurityInformation()

        Me.Validator.Validations.Add(New ValidateNotEmptyListItem("DivisionID", "You must select a division."))
        Me.Validator.Validations.Add(New ValidateDate("ReportDate", "A valid report date is required."))
        Me.Validator.Validations.Add(New ValidateDate("StartDate", "A valid start date is required."))
        Me.Validator.Validations.Add(New ValidateDate("StopDate", "A valid stop date is required."))
        Me.Validator.Validations.Add(New ValidateDateRange("StartDate", "StopDate", "Stop date must be on or after start date."))
        ' The validations added above reach the criteria view as client-side rules. Under the date
        ' range rule, a stop date equal to the start date passes and an earlier one fails.
        Me.ViewData("ClientSideValidations") = Me.Validator.ClientSideValidations()
    End Sub

    Function Index() As ActionResult
        ' Any ModelValidationException thrown in this block, from the rights check or from the
        ' provider type lookup, ends in the Error view with its message shown as a notice.
        Try
            Me.CAREDataRepository.CheckSecurityRightsReport()

            Me.ViewData("ReportName") = "IndependentContractorReport"
            Me.ViewData("ReportDisplayName") = "Independent Contractor"
            Me.ViewData("ProviderType") = Me.CAREDataRepository.ProviderTypes()

            Return View()
        Catch ex As ModelValidationException
            Me.ProcessValidationErrors(ex, Me.CAREDataRepository)
            Me.DisplayNotice(ex.Message)
            Return View("Error")
        End Try
    End Function
    ''' <summary>
    ''' Parameters stays empty, so every criterion travels in AdditionalParameters. A blank field
    ''' falls back to the value given to DefaultIfEmpty: DivisionID and ProviderClassificationID
    ''' become 0, Exported becomes 2, DataSource becomes 1, and dates and the minimum amount become
    ''' DBNull.
    ''' </summary>
    Function DisplayReport(form As FormCollection) As ActionResult
        Dim parameters As New List(Of SqlParameter)
        Dim addparameters As New List(Of SqlParameter)

        addparameters.Add(New SqlParameter("@criDivisionID", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("DivisionID"), SqlDbType.Int), 0)))
        addparameters.Add(New SqlParameter("@criProviderTypeIDs", Utilities.DefaultIfEmpty(form("ProviderTypeIDs"), DBNull.Value)))
        addparameters.Add(New SqlParameter("@criMinPaymentAmount", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("MinimumPaymentAmount"), SqlDbType.Decimal), DBNull.Value)))
        addparameters.Add(New SqlParameter("@criStartDate", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("StartDate"), SqlDbType.Date), DBNull.Value)))
        addparameters.Add(New SqlParameter("@criStopDate", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("StopDate"), SqlDbType.Date), DBNull.Value)))
        addparameters.Add(New SqlParameter("@criICReport", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("Exported"), SqlDbType.TinyInt), 2)))
        addparameters.Add(New SqlParameter("@criDataSource", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("DataSource"), SqlDbType.Int), 1)))
        addparameters.Add(New SqlParameter("@criClassificationID", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("ProviderClassificationID"), SqlDbType.Int), 0)))
        addparameters.Add(New SqlParameter("@criExcludeGarnishments", Utilities.GetCheckboxValue("ExcludeGarnishments")))
        ' ReportDate is passed with the criteria here, but Export does not send it to its
        ' procedure.
        addparameters.Add(New SqlParameter("ReportDate", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("ReportDate"), SqlDbType.Date), DBNull.Value)))


        Me.Report = New IndependentContractorReport
        Me.CriteriaData = form
        Me.StoredProcedureName = "srptIndependentContractors"
        Me.Parameters = parameters.ToArray
        Me.AdditionalParameters = addparameters.ToArray
        Me.FileName = "IndependentContractorReport"
        ' Repeated form fields arrive joined by commas, so only the first isExcelExport value is
        ' used. A value of "1" gives Excel with the overview and "2" gives Excel without it. With
        ' no such field, Preview renders the normal report.
        If form("isExcelExport") IsNot Nothing Then
            Dim s As String() = form("isExcelExport").ToString().Split(","c)
            Dim obj As String = s(0)
            If obj = 1 Then 'Excel w/ overview
                Return Preview(True, obj, True)
            ElseIf obj = 2 Then 'Excel w/o overview
                Return Preview(True, obj, False)
            End If
        Else
            Return Preview()
        End If
    End Function

    ''' <summary>
    ''' Export bypasses Preview. It runs srptIndependentContractors_Export on the repository's
    ''' entity connection and returns the first result table as a text file.
    ''' </summary>
    Function Export(form As FormCollection) As ActionResult
        ' Collect parameters to ensure that database procedure is called the same way as a preview
        Dim addparameters As New List(Of SqlParameter)

        addparameters.Add(New SqlParameter("@criDivisionID", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("DivisionID"), SqlDbType.Int), 0)))
        ' Unlike DisplayReport, Export always sends DBNull for provider types, whatever the form
        ' holds.
        addparameters.Add(New SqlParameter("@criProviderTypeIDs", DBNull.Value))
        addparameters.Add(New SqlParameter("@criMinPaymentAmount", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("MinimumPaymentAmount"), SqlDbType.Decimal), DBNull.Value)))
        addparameters.Add(New SqlParameter("@criStartDate", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("StartDate"), SqlDbType.Date), DBNull.Value)))
        addparameters.Add(New SqlParameter("@criStopDate", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("StopDate"), SqlDbType.Date), DBNull.Value)))
        addparameters.Add(New SqlParameter("@criICReport", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("Exported"), SqlDbType.TinyInt), 2)))
        addparameters.Add(New SqlParameter("@criDataSource", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("DataSource"), SqlDbType.Int), 1)))
        addparameters.Add(New SqlParameter("@criClassificationID", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("ProviderClassificationID"), SqlDbType.Int), 0)))
        addparameters.Add(New SqlParameter("@criExcludeGarnishments", Utilities.GetCheckboxValue("ExcludeGarnishments")))

        Using report As DataSet = New DatabaseUtilities(CType(CAREDataRepository.Entities.Connection, System.Data.Entity.Core.EntityClient.EntityConnection)).ExecuteProcedureReturnDataSet("srptIndependentContractors_Export", addparameters.ToArray)

            Dim outputList As List(Of String) = New List(Of String)
            ' Transform contents of report into appropriate format
            For Each r As DataRow In report.Tables(0).Rows
                ' Each row becomes one line holding every column in table order, upper-cased and
                ' joined by commas; a value holding a comma, quote or line break is quoted.
                Dim line As String = ""

                For Each c As DataColumn In report.Tables(0).Columns
                    ' A comma goes before every column except ordinal 0. For example, a row
                    ' holding "ab" and "cd" becomes "AB,CD".
                    If c.Ordinal > 0 Then
                        line &= ","
                    End If

                    line &= CsvField(r(c.ColumnName).ToString.ToUpper)
                Next
                outputList.Add(line)
            Next

            ' Clean up and dispose of parts that are not in use any longer
            report.Dispose()

            Dim output As String = ""

            ' Lines are joined with Environment.NewLine, and no newline follows the last one. An
            ' empty result table gives an empty file.
            For Each r As String In outputList
                If output <> "" Then
                    output &= Environment.NewLine
                End If
                output &= r
            Next

            Dim myData As Byte() = Encoding.UTF8.GetBytes(output)

            ' The UTF-8 bytes are sent as a text/plain download with a fixed file name.
            Return File(myData, "text/plain", "IndependentContractorReport.txt")
        End Using

    End Function
End Class
End Namespace
