' Sets up and runs the Trustline report in five formats. Before every action, OnActionExecuting
' registers the field validations and puts their client-side form in ViewData. Index checks report
' rights and shows the filter page. DisplayReport maps the posted ReportFormat to a report object,
' a stored procedure and a list of SQL parameters, stores them in inherited members and then calls
' the inherited Preview. The posted isExcelExport field decides which of three Preview calls is
' made.
Imports CAREData
Imports CAREData.ModelValidation
Imports CAREData.ModelValidation.Validations
Imports System.Data.SqlClient
Imports System.Web.Mvc
Imports CAREData.SecureRepository

Namespace CAREWeb.Areas.Reports.Controllers
    Public Class TrustlineReportController
        Inherits ReportController


        Protected Overrides Sub OnActionExecuting(ByVal filterContext As System.Web.Mvc.ActionExecutingContext)

            ' The inherited setup runs first, and then this controller sets its own object name,
            ' security information and validations.
            MyBase.OnActionExecuting(filterContext)
            ' ObjectName is assigned before SetSecurityInformation is called, so that call runs
            ' with this report's name already set.
            ObjectName = "TrustlineReport"
            SetSecurityInformation()


            ' All five checks are added for every format, although each format reads only some of
            ' these fields: Receipt and Reply use EffectiveDate and DaysPastDue, while ReOpen,
            ' ReOpenSummary and ResultStatus use StartDate and StopDate.
            Validator.Validations.Add(New ValidateDate("StartDate", "A valid start date is required."))
            Validator.Validations.Add(New ValidateDate("StopDate", "A valid stop date is required."))
            Validator.Validations.Add(New ValidateDateRange("StartDate", "StopDate", "The stop date cannot occur earlier than the start date."))
            Validator.Validations.Add(New ValidateDate("EffectiveDate", "A valid effective date is required."))
            Validator.Validations.Add(New ValidateInteger("DaysPastDue", "The number of days past due must be an integer value."))

            ' The client-side rules are built only after every validation above has been added, so
            ' they cover all five.
            ViewData("ClientSideValidations") = Validator.ClientSideValidations()

        End Sub
        '
        ' GET: Reports/TrustlineReport/

        Function Index() As ActionResult
            ' Only ModelValidationException is turned into a notice and the Error view; any other
            ' exception is not caught here.
            Try
                CAREDataRepository.CheckSecurityRightsReport()
                ' This literal is the same text as ObjectName, which is set in OnActionExecuting.
                ViewData("ReportName") = "TrustlineReport"
                ViewData("ReportDisplayName") = "Trustline"
                Return View()
            Catch ex As ModelValidationException
                ProcessValidationErrors(ex, CAREDataRepository)
                DisplayNotice(ex.Message)
                Return View("Error")
            End Try

        End Function
        ' that allows us to preview the report with the filters specified.
        Function DisplayReport(ByVal form As FormCollection) As ActionResult
            ' ReportFormat is read with Convert.ToByte, so a non-numeric value throws
            ' FormatException. A value that matches no case leaves Parameters empty and does not
            ' assign Report or StoredProcedureName in this method.
            Dim Parameters As New List(Of SqlParameter)
            Dim AdditionalParameters As New List(Of SqlParameter)

            'Setup the Parameters.  Type to determine which version of the report we need.
            Select Case Convert.ToByte(form("ReportFormat"))
                ' Receipt and Reply use the same report object and procedure and differ only in
                ' @criReportFormatID, which is 1 for Receipt and 2 for Reply. The fallback given
                ' to DefaultIfEmpty is DBNull.Value for EffectiveDate and 0 for DaysPastDue.
                Case Enumerations.ReportFormats.Receipt
                    Parameters.Add(New SqlParameter("@criEffectiveDate", Global.CAREWeb.Utilities.DefaultIfEmpty(Global.CAREWeb.Utilities.FixDataType(form("EffectiveDate"), SqlDbType.Date), DBNull.Value)))
                    Parameters.Add(New SqlParameter("@criPastDueDays", Global.CAREWeb.Utilities.DefaultIfEmpty(Global.CAREWeb.Utilities.FixDataType(form("DaysPastDue"), SqlDbType.Int), 0)))
                    Parameters.Add(New SqlParameter("@criReportFormatID", 1))
                    ' ProviderInactive is sent in all five formats, with 0 as its fallback.
                    Parameters.Add(New SqlParameter("@criProviderInactive", Global.CAREWeb.Utilities.DefaultIfEmpty(Global.CAREWeb.Utilities.FixDataType(form("ProviderInactive"), SqlDbType.Int), 0)))

                    Report = New TrustlineReceiptReport
                    StoredProcedureName = "spTrustlineReceiptReports"
                Case Enumerations.ReportFormats.Reply
                    Parameters.Add(New SqlParameter("@criEffectiveDate", Global.CAREWeb.Utilities.DefaultIfEmpty(Global.CAREWeb.Utilities.FixDataType(form("EffectiveDate"), SqlDbType.Date), DBNull.Value)))
                    Parameters.Add(New SqlParameter("@criPastDueDays", Global.CAREWeb.Utilities.DefaultIfEmpty(Global.CAREWeb.Utilities.FixDataType(form("DaysPastDue"), SqlDbType.Int), 0)))
                    Parameters.Add(New SqlParameter("@criReportFormatID", 2))
                    Parameters.Add(New SqlParameter("@criProviderInactive", Global.CAREWeb.Utilities.DefaultIfEmpty(Global.CAREWeb.Utilities.FixDataType(form("ProviderInactive"), SqlDbType.Int), 0)))

                    Report = New TrustlineReceiptReport()
                    StoredProcedureName = "spTrustlineReceiptReports"
                ' ReOpen and ReOpenSummary share TrustlineReopenedReturnedReport and
                ' spTrustlineReopenedReturned, and are told apart only by @criReportFormatID 1 or
                ' 2. This pair filters on the StartDate to StopDate range instead of an effective
                ' date.
                Case Enumerations.ReportFormats.ReOpen
                    Parameters.Add(New SqlParameter("@criStartDate", Global.CAREWeb.Utilities.DefaultIfEmpty(Global.CAREWeb.Utilities.FixDataType(form("StartDate"), SqlDbType.Date), DBNull.Value)))
                    Parameters.Add(New SqlParameter("@criStopDate", Global.CAREWeb.Utilities.DefaultIfEmpty(Global.CAREWeb.Utilities.FixDataType(form("StopDate"), SqlDbType.Date), DBNull.Value)))
                    Parameters.Add(New SqlParameter("@criReportFormatID", 1))
                    Parameters.Add(New SqlParameter("@criProviderInactive", Global.CAREWeb.Utilities.DefaultIfEmpty(Global.CAREWeb.Utilities.FixDataType(form("ProviderInactive"), SqlDbType.Int), 0)))

                    Report = New TrustlineReopenedReturnedReport
                    StoredProcedureName = "spTrustlineReopenedReturned"
                Case Enumerations.ReportFormats.ReOpenSummary
                    Parameters.Add(New SqlParameter("@criStartDate", Global.CAREWeb.Utilities.DefaultIfEmpty(Global.CAREWeb.Utilities.FixDataType(form("StartDate"), SqlDbType.Date), DBNull.Value)))
                    Parameters.Add(New SqlParameter("@criStopDate", Global.CAREWeb.Utilities.DefaultIfEmpty(Global.CAREWeb.Utilities.FixDataType(form("StopDate"), SqlDbType.Date), DBNull.Value)))
                    Parameters.Add(New SqlParameter("@criReportFormatID", 2))
                    Parameters.Add(New SqlParameter("@criProviderInactive", Global.CAREWeb.Utilities.DefaultIfEmpty(Global.CAREWeb.Utilities.FixDataType(form("ProviderInactive"), SqlDbType.Int), 0)))

                    Report = New TrustlineReopenedReturnedReport
                    StoredProcedureName = "spTrustlineReopenedReturned"
                ' ResultStatus sends no @criReportFormatID. Its @criResultID goes through
                ' ReplaceValue with the arguments 0 and DBNull.Value instead of through
                ' DefaultIfEmpty.
                Case Enumerations.ReportFormats.ResultStatus
                    Parameters.Add(New SqlParameter("@criStartDate", Global.CAREWeb.Utilities.DefaultIfEmpty(Global.CAREWeb.Utilities.FixDataType(form("StartDate"), SqlDbType.Date), DBNull.Value)))
                    Parameters.Add(New SqlParameter("@criStopDate", Global.CAREWeb.Utilities.DefaultIfEmpty(Global.CAREWeb.Utilities.FixDataType(form("StopDate"), SqlDbType.Date), DBNull.Value)))
                    Parameters.Add(New SqlParameter("@criResultID", Global.CAREWeb.Utilities.ReplaceValue(Global.CAREWeb.Utilities.FixDataType(form("TrustlineResultID"), SqlDbType.Int), 0, DBNull.Value)))
                    Parameters.Add(New SqlParameter("@criProviderInactive", Global.CAREWeb.Utilities.DefaultIfEmpty(Global.CAREWeb.Utilities.FixDataType(form("ProviderInactive"), SqlDbType.Int), 0)))

                    Report = New TrustlineResultReport
                    StoredProcedureName = "spTrustlineResultsStatus"
            End Select


            ' These members are set before Preview is called, because Preview receives no report,
            ' procedure or parameter arguments directly. The whole posted form is kept as
            ' CriteriaData next to the parameters.
            CriteriaData = form
            Me.Parameters = Parameters.ToArray
            ' AdditionalParameters is never filled in this method, so an empty array is stored.
            Me.AdditionalParameters = AdditionalParameters.ToArray
            FileName = "TrustlineReport"

            ' A field posted more than once arrives joined by commas, so only the first value is
            ' used. For example, "2,2" gives parts(0) = "2", which selects the second Preview
            ' call. Without the field, Preview gets False, 0, False.
            If Not form("isExcelExport") Is Nothing Then
                Dim parts() = form("isExcelExport").ToString().Split(",")

                If parts(0) = 1 Then
                    ' Values 1 and 2 both pass True and the value itself, and differ only in the
                    ' last argument.
                    Return Preview(True, parts(0), True)
                ElseIf parts(0) = 2 Then
                    Return Preview(True, parts(0), False)
                End If
            Else
                Return Preview(False, 0, False)
            End If

        End Function


    End Class
End Namespace
