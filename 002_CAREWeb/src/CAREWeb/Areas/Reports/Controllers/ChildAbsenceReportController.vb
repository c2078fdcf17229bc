' Serves a child absence report. Before every action it registers the form's validation rules and
' hands their client-side form to the view. Index shows the criteria page after a report security
' check. DisplayReport and ExportDisplayReport turn submitted criteria into stored procedure
' parameters. Both report actions set the same inherited state (Report, CriteriaData,
' StoredProcedureName, Parameters, AdditionalParameters, FileName) before calling the inherited
' Preview, so those assignments must come before that call.
Imports System.Data.SqlClient
Imports System.Web.Mvc
Imports CAREWeb.Utilities
Imports CAREData.ModelValidation
Imports CAREData.ModelValidation.Validations

Namespace CAREWeb.Areas.Reports.Controllers
    ''' <summary>
    ''' Uses what it inherits from ReportController (Validator, CAREDataRepository, the report
    ''' properties and Preview) and fills it in for the absence report.
    ''' </summary>
    Public Class ChildAbsenceReportController
        Inherits ReportController

        ''' <summary>
        ''' Runs before each action, so the rules below are registered again on every request, for
        ''' every action in this controller.
        ''' </summary>
        Protected Overrides Sub OnActionExecuting(ByVal filterContext As System.Web.Mvc.ActionExecutingContext)
            ' The base setup runs first. ObjectName is then assigned before SetSecurityInformation
            ' is called, so the security information is set up after the object name is known.
            MyBase.OnActionExecuting(filterContext)
            ObjectName = "ChildAbsenceReport"
            SetSecurityInformation()

            ' add validations
            Validator.Validations.Add(New ValidateDate("StartDate", "A valid start date is required."))
            ' StartDate and StopDate each must hold a valid date before the range rule below
            ' compares them.
            Validator.Validations.Add(New ValidateDate("StopDate", "A valid stop date is required."))
            ' Equal dates pass, so a one-day range such as start 3/1 and stop 3/1 is accepted.
            Validator.Validations.Add(New ValidateDateRange("StartDate", "StopDate", "Stop date must be on or after start date."))
            Validator.Validations.Add(New ValidateInteger("AbsenceNumberFrom", "A valid beginning number of absences is required."))
            Validator.Validations.Add(New ValidateInteger("AbsenceNumberTo", "A valid ending number of absences is required."))
            ' A from value of 5 with a to value of 5 passes, and 5 with 3 fails. Both fields must
            ' also pass the integer checks above.
            Validator.Validations.Add(New ValidateNumericRange("AbsenceNumberFrom", "AbsenceNumberTo", "The ending number of absences must be greater than or equal to the beginning number of absences."))
            ' The field is named EffectiveDate, but its message calls it the termination effective
            ' date. It feeds @criEffectiveDate below.
            Validator.Validations.Add(New ValidateDate("EffectiveDate", "A valid termination effective date is required."))
            Validator.Validations.Add(New ValidateNotEmptyListItem("DivisionID", "You must select a division."))
            Validator.Validations.Add(New ValidateNotEmptyListItem("AbsenceTypeID", "You must select an absence type."))
            Validator.Validations.Add(New ValidateNotEmptyListItem("SortBy", "You must select a sort option."))

            ' This is read only after the last rule is added, so the view gets the client-side
            ' form of all ten rules.
            ViewData("ClientSideValidations") = Validator.ClientSideValidations

        End Sub

        ''' <summary>
        ''' Any ModelValidationException from the security check or from building the view is
        ''' reported as a notice and shown on the Error view. Other exception types are not caught
        ''' here.
        ''' </summary>
        Function Index() As ActionResult
            Try
                ' security check
                CAREDataRepository.CheckSecurityRightsReport()

                Return MyBase.View()
            Catch ex As CAREData.ModelValidation.ModelValidationException
                ' The exception is processed against the repository before its message is
                ' displayed.
                ProcessValidationErrors(ex, CAREDataRepository)
                DisplayNotice(ex.Message)
                Return View("Error")
            End Try
        End Function

        ''' <summary>
        ''' Each form field goes through FixDataType with its SqlDbType, then through DefaultIfEmpty
        ''' with a fallback. The fallbacks are 0 for division, absence type and program group, 2 for
        ''' termination status, 1 for sort, and DBNull.Value for the rest.
        ''' </summary>
        Function DisplayReport(ByVal form As FormCollection) As ActionResult
            ' create parameters for report
            Dim reportParameters As List(Of SqlParameter) = New List(Of SqlParameter) From {
                New SqlParameter("@criDivisionID", DefaultIfEmpty(FixDataType(form("DivisionID"), SqlDbType.Int), 0)),
                New SqlParameter("@criSpecialistID", DefaultIfEmpty(FixDataType(form("SpecialistID"), SqlDbType.Int), DBNull.Value)),
                New SqlParameter("@criAbsenceTypeID", DefaultIfEmpty(FixDataType(form("AbsenceTypeID"), SqlDbType.Int), 0)),
                New SqlParameter("@criAbsenceNumberStart", DefaultIfEmpty(FixDataType(form("AbsenceNumberFrom"), SqlDbType.Int), DBNull.Value)),
                New SqlParameter("@criAbsenceNumberStop", DefaultIfEmpty(FixDataType(form("AbsenceNumberTo"), SqlDbType.Int), DBNull.Value)),
                New SqlParameter("@criProgramGroupID", DefaultIfEmpty(FixDataType(form("ProgramGroupID"), SqlDbType.Int), 0)),
                New SqlParameter("@criStartDate", DefaultIfEmpty(FixDataType(form("StartDate"), SqlDbType.Date), DBNull.Value)),
                New SqlParameter("@criStopDate", DefaultIfEmpty(FixDataType(form("StopDate"), SqlDbType.Date), DBNull.Value)),
                New SqlParameter("@criTerminationStatus", DefaultIfEmpty(FixDataType(form("TerminationStatus"), SqlDbType.Int), 2)),
                New SqlParameter("@criEffectiveDate", DefaultIfEmpty(FixDataType(form("EffectiveDate"), SqlDbType.Date), DBNull.Value)),
                New SqlParameter("@criSortID", DefaultIfEmpty(FixDataType(form("SortBy"), SqlDbType.Int), 1))
            }

            ' The show-criteria and show-total flags both fall back to False. They are kept out of
            ' Parameters in their own array with no @ prefix, and are assigned to
            ' AdditionalParameters below.
            Dim reportShowCriteriaTotal As List(Of SqlParameter) = New List(Of SqlParameter) From {
                  New SqlParameter("_ShowCriteria", DefaultIfEmpty(GetCheckboxValue(form("ShowCriteria")), False)),
                  New SqlParameter("_ShowTotal", DefaultIfEmpty(GetCheckboxValue(form("ShowTotal")), False))
                         }
            ' The report object, criteria, procedure name, parameter arrays and file name must all
            ' be set before any Preview call below.
            Report = New ChildAbsenceReport()
            CriteriaData = form
            StoredProcedureName = "srptChildAbsence"
            Parameters = reportParameters.ToArray
            AdditionalParameters = reportShowCriteriaTotal.ToArray
            FileName = "ChildAbsenceReport"

            ' If the isExcelExport field is absent, the plain Preview() overload is used.
            If (form("isExcelExport") IsNot Nothing) Then
                ' Only the first comma-separated value is used. For example, "2,2" becomes
                ' {"2","2"}, and exportType(0) is "2".
                Dim exportType As String() = form("isExcelExport").ToString().Split(","c)
                ' The string element is compared with the numbers 1 and 2. A value of "1" calls
                ' Preview(True, "1", True), and a value of "2" calls the two-argument overload.
                If exportType(0) = 1 Then
                    Return Preview(True, exportType(0), True)
                ElseIf exportType(0) = 2 Then
                    Return Preview(True, exportType(0))
                End If
            Else
                Return Preview()
            End If

        End Function
        ''' <summary>
        ''' Accepts POST only. It builds the same parameters and report state as DisplayReport,
        ''' without reading isExcelExport.
        ''' </summary>
        <Web.Mvc.AcceptVerbs(System.Web.Mvc.HttpVerbs.Post)>
        Function ExportDisplayReport(ByVal form As FormCollection) As ActionResult
            'create parameters for report
            Dim reportParameters As List(Of SqlParameter) = New List(Of SqlParameter) From {
                New SqlParameter("@criDivisionID", DefaultIfEmpty(FixDataType(form("DivisionID"), SqlDbType.Int), 0)),
                New SqlParameter("@criSpecialistID", DefaultIfEmpty(FixDataType(form("SpecialistID"), SqlDbType.Int), DBNull.Value)),
                New SqlParameter("@criAbsenceTypeID", DefaultIfEmpty(FixDataType(form("AbsenceTypeID"), SqlDbType.Int), 0)),
                New SqlParameter("@criAbsenceNumberStart", DefaultIfEmpty(FixDataType(form("AbsenceNumberFrom"), SqlDbType.Int), DBNull.Value)),
                New SqlParameter("@criAbsenceNumberStop", DefaultIfEmpty(FixDataType(form("AbsenceNumberTo"), SqlDbType.Int), DBNull.Value)),
                New SqlParameter("@criProgramGroupID", DefaultIfEmpty(FixDataType(form("ProgramGroupID"), SqlDbType.Int), 0)),
                New SqlParameter("@criStartDate", DefaultIfEmpty(FixDataType(form("StartDate"), SqlDbType.Date), DBNull.Value)),
                New SqlParameter("@criStopDate", DefaultIfEmpty(FixDataType(form("StopDate"), SqlDbType.Date), DBNull.Value)),
                New SqlParameter("@criTerminationStatus", DefaultIfEmpty(FixDataType(form("TerminationStatus"), SqlDbType.Int), 2)),
                New SqlParameter("@criEffectiveDate", DefaultIfEmpty(FixDataType(form("EffectiveDate"), SqlDbType.Date), DBNull.Value)),
                New SqlParameter("@criSortID", DefaultIfEmpty(FixDataType(form("SortBy"), SqlDbType.Int), 1))
            }

            Dim reportShowCriteriaTotal As List(Of SqlParameter) = New List(Of SqlParameter) From {
                  New SqlParameter("_ShowCriteria", DefaultIfEmpty(GetCheckboxValue(form("ShowCriteria")), False)),
                  New SqlParameter("_ShowTotal", DefaultIfEmpty(GetCheckboxValue(form("ShowTotal")), False))
                         }
            Report = New ChildAbsenceReport()
            CriteriaData = form
            StoredProcedureName = "srptChildAbsence"
            Parameters = reportParameters.ToArray
            AdditionalParameters = reportShowCriteriaTotal.ToArray
            FileName = "ChildAbsenceReport"
            ' This always passes export option 1 without the third argument that DisplayReport
            ' adds for option 1.
            Return Preview(True, 1)
        End Function

    End Class
End Namespace
