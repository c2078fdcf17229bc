' Produces the pre-voucher reports for the provider payment queue, plus a JSON check for
' pre-voucher errors. Each action turns posted form fields into SQL parameters, mostly through
' SetCriteria. It then picks a report layout and stored procedure, often from a system option, and
' sets the inherited Report, StoredProcedureName, Parameters, AdditionalParameters, CriteriaData
' and FileName before calling Preview. OnActionExecuting runs before every action and stores the
' fixed-payment rights in ViewData, where SetCriteria later reads them.
Imports System.Data.SqlClient
Imports System.Web.Mvc
Imports CAREData
Imports CAREWeb.BaseController
Imports CAREWeb.Enumerations
Imports CAREWeb.ReportConfigurations
Imports GrapeCity.ActiveReports

Namespace CAREWeb.Areas.Reports.Controllers
Public Class PreVoucherReportController
    Inherits ReportController


#Region " Control Overrides "

    ''' <summary>
    ''' Runs before each action in this controller, so the ViewData entries set here are in place
    ''' before any action calls SetCriteria. ObjectName is assigned before SetSecurityInformation is
    ''' called.
    ''' </summary>
    Protected Overrides Sub OnActionExecuting(filterContext As System.Web.Mvc.ActionExecutingContext)
        MyBase.OnActionExecuting(filterContext)
        Me.ObjectName = "ProviderPaymentQueueForm"
        SetSecurityInformation()

        'Re-register clientside validations for elements loaded through ajax.
        ViewData("ClientSideValidations") = Validator.ClientSideValidations
        'Need to get these for elements loaded through ajax.
        ViewData("ProviderPaymentQueue_FixedPaymentRights") = CAREDataRepository.SecurityRepository.FindObjectRights("ProviderPaymentQueueForm_FixedPayments")

    End Sub

#End Region

#Region " Methods "

    ''' <summary>
    ''' Builds the shared filter parameter list used by the error check, the error report, the main
    ''' report and the duplicate report. Empty fields fall back per field: DivisionID,
    ''' ProviderTypeID, MethodOfPayment and SortBy become 0, while most other filters become DBNull.
    ''' </summary>
    Public Function SetCriteria(form As FormCollection) As List(Of SqlParameter)
        Dim criteriaParameters As List(Of SqlParameter) = New List(Of SqlParameter) From
             {
                New SqlParameter("@criDivisionID", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("DivisionID"), SqlDbType.Int), 0)),
                New SqlParameter("@criControlNumberFrom", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("ControlNumberFrom"), SqlDbType.VarChar), DBNull.Value)),
                New SqlParameter("@criControlNumberTo", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("ControlNumberTo"), SqlDbType.VarChar), DBNull.Value))
        }

        Dim firstOfMonth As Date?
        Dim endOfMonth As Date?

        ' If either Month or Year is missing or empty, both dates stay Nothing, so the
        ' service-date parameters below are sent as DBNull.
        If form("Month") Is Nothing Or form("Month") = "" Or form("Year") Is Nothing Or form("Year") = "" Then

            firstOfMonth = Nothing
            endOfMonth = Nothing

        Else

            'Get First and End of Month
            firstOfMonth = DateSerial(form("Year"), form("Month"), 1)
            ' The last day is found as one day before the first of the next month, so month length
            ' and leap years come from DateSerial and DateAdd. For example, Month 2 runs from day
            ' 1 of February to the day before day 1 of March.
            endOfMonth = DateAdd(DateInterval.Day, -1, DateAdd(DateInterval.Month, 1, DateSerial(form("Year"), form("Month"), 1)))

        End If

        criteriaParameters.Add(New SqlParameter("@criServiceDateFrom", Utilities.DefaultIfEmpty(Utilities.FixDataType(firstOfMonth, SqlDbType.Date), DBNull.Value)))
        criteriaParameters.Add(New SqlParameter("@criServiceDateTo", Utilities.DefaultIfEmpty(Utilities.FixDataType(endOfMonth, SqlDbType.Date), DBNull.Value)))

        criteriaParameters.Add(New SqlParameter("@criDateSubmittedFrom", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("DateSubmittedFrom"), SqlDbType.Date), DBNull.Value)))
        criteriaParameters.Add(New SqlParameter("@criDateSubmittedTo", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("DateSubmittedTo"), SqlDbType.Date), DBNull.Value)))

        ' For these ID fields a value of 0 is replaced with DBNull rather than passed through.
        ' DivisionID and ProviderTypeID, by contrast, send 0 as is.
        criteriaParameters.Add(New SqlParameter("@criProgramID", Utilities.ReplaceValue(Utilities.FixDataType(form("ProgramID"), SqlDbType.Int), 0, DBNull.Value)))
        criteriaParameters.Add(New SqlParameter("@criProgramGroupID", Utilities.ReplaceValue(Utilities.FixDataType(form("ProgramGroupID"), SqlDbType.Int), 0, DBNull.Value)))
        criteriaParameters.Add(New SqlParameter("@criProviderID", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("ProviderID_Criteria"), SqlDbType.Int), DBNull.Value)))
        criteriaParameters.Add(New SqlParameter("@criProviderAPID", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("ProviderAPID"), SqlDbType.VarChar), DBNull.Value)))
        criteriaParameters.Add(New SqlParameter("@criProviderTypeID", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("ProviderTypeID"), SqlDbType.Int), 0)))
        criteriaParameters.Add(New SqlParameter("@criMethodOfPayment", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("MethodOfPayment"), SqlDbType.Int), 0)))
        criteriaParameters.Add(New SqlParameter("@criChildID", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("ChildID"), SqlDbType.Int), DBNull.Value)))
        criteriaParameters.Add(New SqlParameter("@criFamilyID", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("FamilyID"), SqlDbType.Int), DBNull.Value)))
        criteriaParameters.Add(New SqlParameter("@criSpecialistID", Utilities.ReplaceValue(Utilities.FixDataType(form("SpecialistID"), SqlDbType.Int), 0, DBNull.Value)))
        criteriaParameters.Add(New SqlParameter("@criUserID", Utilities.ReplaceValue(Utilities.FixDataType(form("UserID"), SqlDbType.Int), 0, DBNull.Value)))
        ' An empty PayFamily field is sent as 2.
        criteriaParameters.Add(New SqlParameter("@criPayFamily", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("PayFamily"), SqlDbType.TinyInt), 2)))

        ' The rights object comes from ViewData set in OnActionExecuting. Without view rights the
        ' value is forced to 0 whatever the form posted.
        Dim fixedPayments As Integer?
        'If the user doesn't have View rights, don't include fixed payments
        If ViewData("ProviderPaymentQueue_FixedPaymentRights").CanView = False Then
            fixedPayments = 0
        Else
            fixedPayments = form("fixedPayments")
        End If
        ' When the value is empty, 2 is sent.
        criteriaParameters.Add(New SqlParameter("@criFixedPayments", Utilities.DefaultIfEmpty(Utilities.FixDataType(fixedPayments, SqlDbType.TinyInt), 2)))
        criteriaParameters.Add(New SqlParameter("@criOnHold", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("OnHold"), SqlDbType.TinyInt), DBNull.Value)))
        'Sortby properties from the grid
        criteriaParameters.Add(New SqlParameter("@criSortBy", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("SortBy"), SqlDbType.TinyInt), 0)))
        ' The voucher date is always sent as DBNull from this controller.
        criteriaParameters.Add(New SqlParameter("@criVoucherDate", DBNull.Value))
        Return criteriaParameters
    End Function

    ''' <summary>
    ''' Returns a JSON flag named error that is true only when the PreVoucherErrorReport system
    ''' option is on and the error procedure returns at least one row in its first table. When the
    ''' option is off, the procedure is not called at all.
    ''' </summary>
    Public Function CheckPreVoucherErrorReport(form As FormCollection) As JsonResult
        Dim dbutil As New DatabaseUtilities(CAREDataRepository.Entities.Connection)
        Dim isDataAvailable As Boolean = False
        If dbutil.GetSystemOption("PreVoucherErrorReport") Then
            Dim criteriaParameters As List(Of SqlParameter) = SetCriteria(form)

            Dim preVoucharErrors As DataSet = dbutil.ExecuteProcedureReturnDataSet("spVoucherExport_PreVoucherError", criteriaParameters.ToArray)
            ' Only the first result table is counted. Any further tables the procedure returns do
            ' not affect the flag.
            isDataAvailable = (preVoucharErrors.Tables(0).Rows.Count > 0)
        Else
            isDataAvailable = False
        End If
        Return Json(New With {.[error] = isDataAvailable}, JsonRequestBehavior.AllowGet)
    End Function


    ''' <summary>
    ''' Previews the error report with the same procedure and SetCriteria filters as
    ''' CheckPreVoucherErrorReport, so it lists the rows that the check counted.
    ''' </summary>
    Public Function PrintPreVoucherErrorReport(form As FormCollection) As ActionResult
        Dim dbutil As New DatabaseUtilities(CAREDataRepository.Entities.Connection)
        ' This compares the VoucherExportFormat system option against the enumeration. Any format
        ' other than the two TALREVAN values gets the default layout.
        Dim _VoucharExportFormat = dbutil.GetSystemOption("VoucherExportFormat") 'To decide which report to generate

        ' Both TALREVAN export formats share the same error report layout.
        If _VoucharExportFormat = VoucherExportFormat.TALREVAN OrElse _VoucharExportFormat = VoucherExportFormat.TALREVANStage1 Then
            Report = New PreVoucherErrorReport_TALREVAN
        Else
            Report = New PreVoucherErrorReport
        End If

        CriteriaData = form
        StoredProcedureName = "spVoucherExport_PreVoucherError"

        Dim criteriaParameters As List(Of SqlParameter) = SetCriteria(form)
        Me.Parameters = criteriaParameters.ToArray

        FileName = "PreVoucherErrorReport"

        Return Preview()
    End Function

    ''' <summary>
    ''' Here the stored procedure gets only the user ID in Parameters, and the form's page-break,
    ''' detail and date values go separately in AdditionalParameters. PreVoucherTSReportFormat 2
    ''' also adds the start and stop dates to the procedure parameters and switches layout and
    ''' procedure.
    ''' </summary>
    Function DisplayReport_ProviderPaymentEntry(form As FormCollection) As ActionResult
        Dim dbutil As New DatabaseUtilities(CAREDataRepository.Entities.Connection)
        Dim preVoucherTS_ReportFormat As Integer = dbutil.GetSystemOption("PreVoucherTSReportFormat") 'To decide which report to generate

        ' This local list shadows the inherited Parameters property, which is why the property is
        ' written later through Me.
        Dim Parameters As List(Of SqlParameter)
        Dim commonParameters As List(Of SqlParameter)

        commonParameters = New List(Of SqlParameter)
        ' An empty user ID is sent as 0.
        commonParameters.Add(New SqlParameter("@criUserID", Utilities.DefaultIfEmpty(CAREDataRepository.UserID, 0)))

        Parameters = New List(Of SqlParameter)
        Parameters.Add(New SqlParameter("_ChildrenPageBreak", Utilities.GetCheckboxValue(form("ChildrenPageBreak"))))
        Parameters.Add(New SqlParameter("_DetailInvoice", Utilities.GetCheckboxValue(form("DetailInvoice"))))
        Parameters.Add(New SqlParameter("_StartDate", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("StartDate"), SqlDbType.Date), DBNull.Value)))
        Parameters.Add(New SqlParameter("_StopDate", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("StopDate"), SqlDbType.Date), DBNull.Value)))

        If preVoucherTS_ReportFormat = 2 Then

            commonParameters.Add(New SqlParameter("@criStartDate", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("StartDate"), SqlDbType.Date), DBNull.Value)))
            commonParameters.Add(New SqlParameter("@criStopDate", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("StopDate"), SqlDbType.Date), DBNull.Value)))

            Report = New PreVoucherReport_ProviderPaymentEntry_GARNEVIA
            StoredProcedureName = "srptPreVoucherTS_GARNEVIA"
        Else
            Report = New PreVoucherReport_ProviderPaymentEntry
            StoredProcedureName = "srptPreVoucherTS"
        End If


        CriteriaData = form
        ' The procedure parameters and the form flags are assigned to separate properties here.
        Me.Parameters = commonParameters.ToArray
        Me.AdditionalParameters = Parameters.ToArray
        FileName = "PreVoucherReport"

        Return Preview()

    End Function
    ''' <summary>
    ''' Chooses among several layouts. PreVoucherReportFormat 2 overrides the form's choice
    ''' entirely. Otherwise the posted ReportFormat field selects the layout, and option 4 only
    ''' changes what format 2 produces.
    ''' </summary>
    Function DisplayReport(form As FormCollection) As ActionResult
        Dim dbutil As New DatabaseUtilities(CAREDataRepository.Entities.Connection)
        Dim reportFormatOption As Integer = dbutil.GetSystemOption("PreVoucherReportFormat") 'To decide which report to generate
        If reportFormatOption = 2 Then
            'Create a new report object every time.. Also report should be based on system option
            Report = New PreVoucherReport_NorreZa
            StoredProcedureName = "srptPreVoucher4CsVelvora"
        Else
            ' An empty ReportFormat field defaults to 2. The string value is compared against the
            ' integer cases, so a posted "3" selects the detail layout.
            Select Case Utilities.DefaultIfEmpty(form("ReportFormat"), 2)
                Case 1
                    Report = New PreVoucherReport_Summary
                    StoredProcedureName = "srptPreVoucher"
                Case 2
                    If reportFormatOption = 4 Then
                        'Create a new report object every time.. Also report should be based on system option
                        Report = New PreVoucherReport_DetailSummary_DradeRen
                        StoredProcedureName = "srptPreVoucher_DradeRen"
                    Else
                        'Create a new report object every time.. Also report should be based on system option
                        Report = New PreVoucherReport_DetailSummary
                        StoredProcedureName = "srptPreVoucher"
                    End If
                ' Formats 1 to 3 share the srptPreVoucher procedure and differ only in layout,
                ' unless option 4 applies to format 2.
                Case 3
                    Report = New PreVoucherReport_Detail
                    StoredProcedureName = "srptPreVoucher"
                Case 4
                    Report = New VoucherHistoryReport_ControlNumber
                    StoredProcedureName = "srptPreVoucherSummary"
                Case 5
                    Report = New PreVoucherReport_GrandTotal
                    StoredProcedureName = "srptPreVoucher_GrandTotal"
            End Select
        End If


        Dim Parameters = New List(Of SqlParameter)
        ' ProviderPageBreak is passed as the raw form value, while the other two flags go through
        ' GetCheckboxValue.
        Parameters.Add(New SqlParameter("_ProviderPageBreak", form("ProviderPageBreak")))
        Parameters.Add(New SqlParameter("_ControlNumberPageBreak", Utilities.GetCheckboxValue(form("ControlNumberPageBreak"))))
        Parameters.Add(New SqlParameter("_ShowCriteria", Utilities.GetCheckboxValue(form("ShowCriteria"))))

        CriteriaData = form
        ' The procedure filters come from SetCriteria, so this report honours the same
        ' fixed-payment rights rule as the error check.
        Me.Parameters = SetCriteria(form).ToArray
        Me.AdditionalParameters = Parameters.ToArray()
        FileName = "PreVoucherReport"

        ' When isExcelExport is posted, it may hold several comma-separated entries. Only the
        ' first entry is passed to Preview as its second argument, while a missing field gives the
        ' default preview.
        If form("isExcelExport") IsNot Nothing Then
            Dim format() As String = form("isExcelExport").ToString().Split(",")
            Return Preview(True, format(0), True)
        Else
            Return Preview()
        End If

    End Function
    ''' <summary>
    ''' Uses the shared SetCriteria filters with a fixed layout and procedure. No
    ''' AdditionalParameters are assigned in this action.
    ''' </summary>
    Function DisplayPreVoucherDuplicateReport(form As FormCollection) As ActionResult

        Report = New PreVoucherReport_Duplicate
        StoredProcedureName = "srptProviderPaymentQueue_DuplicatePayment"

        CriteriaData = form
        Me.Parameters = SetCriteria(form).ToArray
        FileName = "PreVoucher_DuplicateReport"
        ' The export handling works the same way as in DisplayReport: only the first
        ' comma-separated entry of isExcelExport is used.
        If form("isExcelExport") IsNot Nothing Then
            Dim format() As String = form("isExcelExport").ToString().Split(",")
            Return Preview(True, format(0), True)
        Else
            Return Preview()
        End If

    End Function
#End Region

End Class

End Namespace
