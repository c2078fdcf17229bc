' Serves the consecutive-absence report. Before each action, OnActionExecuting names the object
' for security, registers the criteria validations and publishes their client-side form to the
' view. Index checks report rights and shows the criteria page. DisplayReport and
' ExportDisplayReport turn the posted form into typed SQL parameters, assign the report properties
' inherited from ReportController (Report, CriteriaData, StoredProcedureName, Parameters,
' AdditionalParameters, FileName) and then call Preview. All of those properties must be set
' before Preview runs, because the Preview call itself passes none of them.
Imports CAREData
Imports CAREData.ModelValidation
Imports System.Web.Mvc

Namespace CAREWeb.Areas.Reports.Controllers

    Public Class ConsecutiveAbsenceReportController
        Inherits ReportController

        ''' <summary>
        ''' Runs before every action of this controller, so the validators and security name are in
        ''' place for Index and both report actions. The base call comes first, and ObjectName is
        ''' set before SetSecurityInformation so that call runs with this report's name.
        ''' </summary>
        Protected Overrides Sub OnActionExecuting(ByVal filterContext As System.Web.Mvc.ActionExecutingContext)
            MyBase.OnActionExecuting(filterContext)
            ObjectName = "ConsecutiveAbsenceReport"
            SetSecurityInformation()

            ' Six rules are registered: a division must be chosen, the provider and the
            ' consecutive count must be integers, both dates must be valid dates, and the stop
            ' date may not come before the start date. For example, a stop date one day before the
            ' start date fails the range rule.
            Validator.Validations.Add(New CAREData.ModelValidation.Validations.ValidateNotEmptyListItem("DivisionID", "You must select a division."))
            Validator.Validations.Add(New CAREData.ModelValidation.Validations.ValidateInteger("ProviderID", "A valid provider ID is required."))
            Validator.Validations.Add(New CAREData.ModelValidation.Validations.ValidateDate("StartDate", "A valid start date is required."))
            Validator.Validations.Add(New CAREData.ModelValidation.Validations.ValidateDate("StopDate", "A valid stop date is required."))
            Validator.Validations.Add(New CAREData.ModelValidation.Validations.ValidateDateRange("StartDate", "StopDate", "Stop date must be on or after start date."))
            Validator.Validations.Add(New CAREData.ModelValidation.Validations.ValidateInteger("ConsecutiveEnrolledDaysAbsentCount", "A valid consecutive count is required."))

            ' This is read only after every rule is added, so the client-side set contains all
            ' six; moving this line above the Add calls would leave rules out of the page.
            ViewData("ClientSideValidations") = Validator.ClientSideValidations()
        End Sub

        ''' <summary>
        ''' Only ModelValidationException is caught, so a failed rights check renders the Error view
        ''' with its message, while any other exception propagates.
        ''' </summary>
        Function Index() As ActionResult
            Try
                CAREDataRepository.CheckSecurityRightsReport()

                Return View()
            Catch ex As ModelValidation.ModelValidationException
                ProcessValidationErrors(ex, CAREDataRepository)
                DisplayNotice(ex.Message)
                Return View("Error")
            End Try
        End Function

        ''' <summary>
        ''' Each criterion is converted with FixDataType to its expected type and then given a
        ''' fallback through DefaultIfEmpty: DBNull.Value for the two dates, 0 for the ID fields and
        ''' the consecutive count, and 1 for DataSource.
        ''' </summary>
        Function DisplayReport(ByVal form As FormCollection) As ActionResult

            Dim criteriaParameters As New List(Of System.Data.SqlClient.SqlParameter)
            criteriaParameters.Add(New System.Data.SqlClient.SqlParameter("@criStartDate", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("StartDate"), DataType.DateTime), DBNull.Value)))
            criteriaParameters.Add(New System.Data.SqlClient.SqlParameter("@criStopDate", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("StopDate"), DataType.DateTime), DBNull.Value)))
            criteriaParameters.Add(New System.Data.SqlClient.SqlParameter("@criDivisionID", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("DivisionID"), DataType.Number), 0)))
            criteriaParameters.Add(New System.Data.SqlClient.SqlParameter("@criProviderID", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("ProviderID"), DataType.Number), 0)))
            criteriaParameters.Add(New System.Data.SqlClient.SqlParameter("@criClassroomID", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("ClassroomID"), DataType.Number), 0)))
            criteriaParameters.Add(New System.Data.SqlClient.SqlParameter("@criProgramID", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("ProgramID"), DataType.Number), 0)))
            criteriaParameters.Add(New System.Data.SqlClient.SqlParameter("@criProgramGroupID", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("ProgramGroupID"), DataType.Number), 0)))
            criteriaParameters.Add(New System.Data.SqlClient.SqlParameter("@criConsecutiveEnrolledDaysAbsentCount", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("ConsecutiveEnrolledDaysAbsentCount"), DataType.Number), 0)))
            criteriaParameters.Add(New System.Data.SqlClient.SqlParameter("@criDataSource", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("DataSource"), DataType.Number), 1)))

            ' @criExport is added only when the form carries isExcelExport, so a plain preview
            ' sends nine criteria and an export sends ten.
            If (form("isExcelExport") IsNot Nothing) Then
                criteriaParameters.Add(New System.Data.SqlClient.SqlParameter("@criExport", 1))
            End If

            ' Unlike the criteria, these carry the raw, unconverted form strings under
            ' underscore-prefixed names and are stored apart from Parameters.
            Dim AdditionalParameters As New List(Of System.Data.SqlClient.SqlParameter)
            AdditionalParameters.Add(New System.Data.SqlClient.SqlParameter("_StartDate", form("StartDate")))
            AdditionalParameters.Add(New System.Data.SqlClient.SqlParameter("_StopDate", form("StopDate")))
            AdditionalParameters.Add(New System.Data.SqlClient.SqlParameter("_DataSource", form("DataSource")))


            ' Use these 4 parameters for all reports....
            Report = New ConsecutiveAbsenceReport
            CriteriaData = form
            StoredProcedureName = "srptConsecutiveAbsence"
            Parameters = criteriaParameters.ToArray()
            Me.AdditionalParameters = AdditionalParameters.ToArray()


            FileName = "ConsecutiveAbsenceReport"

            ' isExcelExport may hold a comma-separated list, and only its first item is used. VB
            ' compares that string with the integers numerically, so "2,x" gives vals(0) = "2" and
            ' the second branch, Preview(True, "2", False); without the field the call is
            ' Preview(False, 0, False).
            If (form("isExcelExport") IsNot Nothing) Then
                Dim vals As String() = form("isExcelExport").ToString().Split(New Char() {","c})
                If vals(0) = 1 Then
                    Return Preview(True, vals(0), True)
                ElseIf vals(0) = 2 Then
                    Return Preview(True, vals(0), False)
                End If
            Else
                Return Preview(False, 0, False)
            End If
        End Function

        <AcceptVerbs(HttpVerbs.Post)> _
        Function ExportDisplayReport(ByVal form As FormCollection) As ActionResult
            Dim criteriaParameters As New List(Of System.Data.SqlClient.SqlParameter)
            criteriaParameters.Add(New System.Data.SqlClient.SqlParameter("@criDivisionID", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("DivisionID"), DataType.Number), 0)))
            criteriaParameters.Add(New System.Data.SqlClient.SqlParameter("@criSpecialistID", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("SpecialistID"), DataType.Number), DBNull.Value)))
            criteriaParameters.Add(New System.Data.SqlClient.SqlParameter("@criAbsenceTypeID", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("AbsenceTypeID"), DataType.Number), 0)))
            criteriaParameters.Add(New System.Data.SqlClient.SqlParameter("@criAbsenceNumberStart", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("AbsenceNumberFrom"), DataType.Number), DBNull.Value)))
            criteriaParameters.Add(New System.Data.SqlClient.SqlParameter("@criAbsenceNumberStop", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("AbsenceNumberTo"), DataType.Number), DBNull.Value)))
            criteriaParameters.Add(New System.Data.SqlClient.SqlParameter("@criProgramGroupID", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("ProgramGroupID"), DataType.Number), 0)))
            criteriaParameters.Add(New System.Data.SqlClient.SqlParameter("@criStartDate", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("StartDate"), DataType.DateTime), DBNull.Value)))
            criteriaParameters.Add(New System.Data.SqlClient.SqlParameter("@criStopDate", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("StopDate"), DataType.DateTime), DBNull.Value)))
            criteriaParameters.Add(New System.Data.SqlClient.SqlParameter("@criTerminationStatus", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("TerminationStatus"), DataType.Number), 2)))
            criteriaParameters.Add(New System.Data.SqlClient.SqlParameter("@criEffectiveDate", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("EffectiveDate"), DataType.DateTime), DBNull.Value)))
            criteriaParameters.Add(New System.Data.SqlClient.SqlParameter("@criSortID", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("SortBy"), DataType.Number), 1)))

            Dim AdditionalParameters As New List(Of System.Data.SqlClient.SqlParameter)
            ' Checkbox values pass through GetCheckboxValue and then fall back to False when
            ' DefaultIfEmpty finds them empty.
            AdditionalParameters.Add(New System.Data.SqlClient.SqlParameter("_ShowCriteria", Utilities.DefaultIfEmpty(Utilities.GetCheckboxValue(form("ShowCriteria")), False)))
            AdditionalParameters.Add(New System.Data.SqlClient.SqlParameter("_ShowTotal", Utilities.DefaultIfEmpty(Utilities.GetCheckboxValue(form("ShowTotal")), False)))



            'Use these 4 parameters for all reports....
            Report = New ChildAbsenceReport
            CriteriaData = form
            StoredProcedureName = "srptChildAbsence"
            Parameters = criteriaParameters.ToArray()
            Me.AdditionalParameters = AdditionalParameters.ToArray()
            FileName = "ChildAbsenceReport"

            ' Always calls Preview with the same arguments, True, 1 and False, whatever the form
            ' holds.
            Return Preview(True, 1, False)
        End Function

    End Class

End Namespace
