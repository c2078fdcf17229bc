' Serves the Reminder reports: a criteria screen and several entry points, each of which picks a
' report class, a stored procedure and a parameter list, then hands them to the base
' ReportController's Preview. Index registers the validations and passes their client-side form to
' the view, but only after the security check passes. DisplayReport chooses family or provider
' output from the ReportFormat field, the dashboard actions scope the data to the signed-in user's
' ID, and the ReminderForm and ReminderProvider actions read one family or provider from the
' posted ID field. Every Display action stores the form in CriteriaData and uses the file name
' ReminderReport.
Imports System.Data.SqlClient

Namespace CAREWeb.Areas.Reports.Controllers
    Public Class ReminderReportController
        Inherits ReportController

        Protected Overrides Sub OnActionExecuting(ByVal filterContext As System.Web.Mvc.ActionExecutingContext)
            MyBase.OnActionExecuting(filterContext)

            'Set screen security information
            Me.ObjectName = "ReminderReport"
            ' Unlike the Rate Book Aging and Rate Type Exception controllers, this controller
            ' registers no validations here; Index adds them itself.
            SetSecurityInformation()
        End Sub

        Function Index() As ActionResult
            'Security Check
            Try
                CAREDataRepository.CheckSecurityRightsReport()

                ' Validations are added only after CheckSecurityRightsReport returns, so a
                ' rejected user never reaches them. The date-range rule compares StartDate with
                ' StopDate, and FamilyID must be an integer.
                Validator.Validations.Add(New ModelValidation.Validations.ValidateNotEmptyListItem("DivisionID", "You must select a division."))
                Validator.Validations.Add(New ModelValidation.Validations.ValidateDate("StartDate", "A valid start date is required."))
                Validator.Validations.Add(New ModelValidation.Validations.ValidateDate("StopDate", "A valid stop date is required."))
                Validator.Validations.Add(New ModelValidation.Validations.ValidateDateRange("StartDate", "StopDate", "Stop date must be on or after start date."))
                Validator.Validations.Add(New ModelValidation.Validations.ValidateInteger("FamilyID", "A valid family ID is required."))
                ViewData("ClientSideValidations") = Validator.ClientSideValidations()

                ' The report name is written literally here rather than read from ObjectName,
                ' although both hold ReminderReport.
                ViewData("ReportName") = "ReminderReport"
                ViewData("ReportDisplayName") = "Reminder"
                Return View()
            Catch ex As ModelValidation.ModelValidationException
                ProcessValidationErrors(ex, CAREDataRepository)
                DisplayNotice(ex.Message)
                Return View("Error")
            End Try
        End Function


        ''' <summary>
        ''' Shows a criteria view for one record. After the security check, id (which may be
        ''' Nothing) and the name of the calling form are placed in ViewData for the view; a failed
        ''' check returns the Error view before either is stored.
        ''' </summary>
        Function Criteria(ByVal id As Integer?, ByVal CalledForm As String) As ActionResult
            'Security Check
            Try
                CAREDataRepository.CheckSecurityRightsReport()
            Catch ex As ModelValidation.ModelValidationException
                ProcessValidationErrors(ex, CAREDataRepository)
                DisplayNotice(ex.Message)
                Return View("Error")
            End Try
            ViewData("ID") = id
            ViewData("CalledForm") = CalledForm

            Return View()
        End Function

        Function DisplayReport(ByVal form As FormCollection) As ActionResult
            'Create array of parameters
            Dim paramList As New List(Of SqlParameter)
            ' Both dates fall back to DBNull rather than to a default date. SpecialistID also
            ' falls back to DBNull here, while division falls back to 0.
            paramList.Add(New SqlParameter("@criStartDate", DefaultIfEmpty(FixDataType(form("StartDate"), SqlDbType.Date), DBNull.Value)))
            paramList.Add(New SqlParameter("@criStopDate", DefaultIfEmpty(FixDataType(form("StopDate"), SqlDbType.Date), DBNull.Value)))
            paramList.Add(New SqlParameter("@criSpecialistID", DefaultIfEmpty(FixDataType(form("SpecialistID"), SqlDbType.Int), DBNull.Value)))
            paramList.Add(New SqlParameter("@criDivisionID", DefaultIfEmpty(FixDataType(form("DivisionID"), SqlDbType.Int), 0)))
            paramList.Add(New SqlParameter("@criExcludeCompletedReminderCompliance", GetCheckboxValue(form("ExcludeCompletedReminderCompliance"))))
            ' ReportFormat picks the output. A value of 1 adds the family ID and the chosen
            ' reminder type and uses the family report with srptFamilyReview. A value of 2 adds
            ' the provider ID, fixes the reminder type at 1, and uses the provider report with
            ' srptProviderReminderDate_CARENET. The shared parameters above go to either
            ' procedure.
            Select Case Convert.ToByte(form("ReportFormat"))
                Case 1 'Family
                    paramList.Add(New SqlParameter("@criFamilyID", DefaultIfEmpty(FixDataType(form("FamilyID"), SqlDbType.Int), DBNull.Value)))
                    paramList.Add(New SqlParameter("@criReminderType", DefaultIfEmpty(FixDataType(form("ReminderType"), SqlDbType.Int), 0)))
                    Report = New FamilyReminderReport()
                    Me.StoredProcedureName = "srptFamilyReview"
                Case 2 'Provider
                    paramList.Add(New SqlParameter("@criProviderID", DefaultIfEmpty(FixDataType(form("ProviderID"), SqlDbType.Int), DBNull.Value)))
                    paramList.Add(New SqlParameter("@criReminderType", 1))
                    Report = New ProviderReminderReport_Provider()
                    Me.StoredProcedureName = "srptProviderReminderDate_CARENET"
            End Select

            'Set the data needed for the report
            CriteriaData = form
            Parameters = paramList.ToArray
            FileName = "ReminderReport"

            If Not form("isExcelExport") Is Nothing Then                'Excel Request
                ' Only the first comma-separated token is used: "1" exports with Preview(True, 1,
                ' True) and "2" with Preview(True, 2, False). With no isExcelExport field, the
                ' action shows a plain preview.
                Dim ExportContent As String() = form("isExcelExport").ToString.Split(New Char() {","c})
                If ExportContent(0) = 1 Then
                    Return Me.Preview(True, CInt(ExportContent(0)), True)
                ElseIf ExportContent(0) = 2 Then
                    Return Me.Preview(True, CInt(ExportContent(0)), False)
                End If
            Else
                Return Me.Preview(False, 0, False)
            End If
        End Function
        ''' <summary>
        ''' Dashboard action for family reminders. The user ID comes from CAREDataRepository, not
        ''' the form, so the list is limited to the signed-in user. The result is always a preview,
        ''' with no export branch.
        ''' </summary>
        Function DisplayReport_Dashboard(ByVal form As FormCollection) As ActionResult
            'Create array of parameters
            Dim paramList As New List(Of SqlParameter)
            paramList.Add(New SqlParameter("@criUserID", DefaultIfEmpty(FixDataType(CAREDataRepository.UserID, SqlDbType.Int), 0)))
            paramList.Add(New SqlParameter("@criReminderType", DefaultIfEmpty(FixDataType(form("ReminderType"), SqlDbType.Int), 0)))

            'Create array of parameter to pass to the procedure
            Dim additionalParamList As New List(Of SqlParameter)

            'Set the Report type to be loaded
            'Family View Review Report
            Report = New Login_ReviewDateNoticeReport
            StoredProcedureName = "srptFamilyReminder_Dashboard"

            'Set the data needed for the report
            CriteriaData = form
            Parameters = paramList.ToArray
            AdditionalParameters = additionalParamList.ToArray

            'Set the ReportController FileName propery.
            FileName = "ReminderReport"

            'Load Previewer, User wants to preview the report
            Return Me.Preview(False, 0, False)

        End Function
        ''' <summary>
        ''' Same flow as the family dashboard action, but for providers. Its reminder type is read
        ''' from the ProvReminderType field rather than ReminderType.
        ''' </summary>
        Function DisplayReport_Dashboard_Provider(ByVal form As FormCollection) As ActionResult
            'Create array of parameters
            Dim paramList As New List(Of SqlParameter)
            paramList.Add(New SqlParameter("@criUserID", DefaultIfEmpty(FixDataType(CAREDataRepository.UserID, SqlDbType.Int), 0)))
            paramList.Add(New SqlParameter("@criReminderType", DefaultIfEmpty(FixDataType(form("ProvReminderType"), SqlDbType.Int), 0)))

            'Create array of parameter to pass to the procedure
            Dim additionalParamList As New List(Of SqlParameter)

            'Set the Report type to be loaded
            Report = New Login_ReviewDateNoticeReport_Provider
            StoredProcedureName = "srptProviderReminder_Dashboard"

            'Set the data needed for the report
            CriteriaData = form
            Parameters = paramList.ToArray
            AdditionalParameters = additionalParamList.ToArray

            'Set the ReportController FileName propery.
            FileName = "ReminderReport"

            'Load Previewer, User wants to preview the report
            Return Me.Preview(False, 0, False)

        End Function
        '***********************************************************************************
        '* CHANGES TO THE DISPLAY REPORT_REMINDERFORM
        '*
        '***********************************************************************************

        Function DisplayReport_ReminderForm(ByVal form As FormCollection) As ActionResult
            'Create array of parameters
            Dim paramList As New List(Of SqlParameter)
            ' The posted ID field is taken as the family ID, with 0 when empty, whereas
            ' DisplayReport's family branch falls back to DBNull.
            paramList.Add(New SqlParameter("@criFamilyID", DefaultIfEmpty(FixDataType(form("ID"), SqlDbType.Int), 0)))
            paramList.Add(New SqlParameter("@criStartDate", DefaultIfEmpty(FixDataType(form("StartDate"), SqlDbType.Date), DBNull.Value)))
            paramList.Add(New SqlParameter("@criStopDate", DefaultIfEmpty(FixDataType(form("StopDate"), SqlDbType.Date), DBNull.Value)))
            paramList.Add(New SqlParameter("@criReminderType", DefaultIfEmpty(FixDataType(form("ReminderType"), SqlDbType.Int), 0)))
            paramList.Add(New SqlParameter("@criExcludeCompletedReminderCompliance", GetCheckboxValue(form("ExcludeCompletedReminderCompliance"))))
            'Create array of parameter to pass to the procedure
            Dim additionalParamList As New List(Of SqlParameter)

            ' Uses FamilyReminderDateReport with srptFamilyReminderDate_CARENET, a different class
            ' and procedure from DisplayReport's family branch, and always previews.
            Report = New FamilyReminderDateReport()

            'Set the data needed for the report
            CriteriaData = form
            Me.StoredProcedureName = "srptFamilyReminderDate_CARENET"
            Parameters = paramList.ToArray
            AdditionalParameters = additionalParamList.ToArray

            'Set the ReportController FileName propery.
            FileName = "ReminderReport"
            'Load Previewer, User wants to preview the report
            Return Me.Preview(False, 0, False)

        End Function
        '***********************************************************************************
        '* END CHANGES FOR THE DISPLAY REPORT_REMINDERFORM
        '*
        '***********************************************************************************
        '***********************************************************************************
        '* CHANGES TO THE PROVIDER DISPLAY REPORT_REMINDERFORM
        '*
        '***********************************************************************************

        Function DisplayReport_ReminderProvider(ByVal form As FormCollection) As ActionResult
            'Create array of parameters
            Dim paramList As New List(Of SqlParameter)

            ' ID is read as the provider ID here with a fallback of 0, while SpecialistID falls
            ' back to DBNull. The reminder type comes from the form instead of being fixed at 1 as
            ' in DisplayReport's provider branch.
            paramList.Add(New SqlParameter("@criProviderID", DefaultIfEmpty(FixDataType(form("ID"), SqlDbType.Int), 0)))
            paramList.Add(New SqlParameter("@criStartDate", DefaultIfEmpty(FixDataType(form("StartDate"), SqlDbType.Date), DBNull.Value)))
            paramList.Add(New SqlParameter("@criStopDate", DefaultIfEmpty(FixDataType(form("StopDate"), SqlDbType.Date), DBNull.Value)))
            paramList.Add(New SqlParameter("@criReminderType", DefaultIfEmpty(FixDataType(form("ReminderType"), SqlDbType.Int), 0)))
            paramList.Add(New SqlParameter("@criExcludeCompletedReminderCompliance", GetCheckboxValue(form("ExcludeCompletedReminderCompliance"))))
            paramList.Add(New SqlParameter("@criSpecialistID", DefaultIfEmpty(FixDataType(form("SpecialistID"), SqlDbType.Int), DBNull.Value)))

            'Create array of parameter to pass to the procedure
            Dim additionalParamList As New List(Of SqlParameter)

            Report = New ProviderReminderReport_Provider()
            'Set the data needed for the report
            CriteriaData = form
            Me.StoredProcedureName = "srptProviderReminderDate_CARENET"
            Parameters = paramList.ToArray
            AdditionalParameters = additionalParamList.ToArray

            'Set the ReportController FileName propery.
            FileName = "ReminderReport"
            'Load Previewer, User wants to preview the report

            If Not form("isExcelExport") Is Nothing Then                'Excel Request
                Dim ExportContent As String() = form("isExcelExport").ToString.Split(New Char() {","c})

                ' Any isExcelExport value exports. The first token is passed as the format and the
                ' third argument is always True, so "2" yields Preview(True, 2, True), whereas
                ' DisplayReport passes False for 2.
                Return Me.Preview(True, CInt(ExportContent(0)), True)

            Else
                'Load Previewer, User wants to preview the report
                Return Me.Preview(False, 0, False)
            End If

        End Function
        '***********************************************************************************
        '* END CHANGES FOR THE PROVIDER DISPLAY REPORT_REMINDERFORM
        '*
        '***********************************************************************************
    End Class
End Namespace
