' Serves a child aging report. Before every action it registers validation rules for dates,
' termination statuses and division, then publishes their client-side form to the view. Index
' shows the criteria page after a report security check. DisplayReport maps the form fields to
' stored procedure parameters, sets the inherited report state, and then calls Preview with an
' overload chosen by the isExcelExport field.
Imports System.Data.SqlClient
Imports System.Web.Mvc
Imports CAREWeb.Utilities
Imports CAREData.ModelValidation
Imports CAREData.ModelValidation.Validations

Namespace CAREWeb.Areas.Reports.Controllers
    ''' <summary>
    ''' Sets the same inherited ReportController state as the absence report controller. It does not
    ''' assign AdditionalParameters, and it has no POST-only export action.
    ''' </summary>
    Public Class ChildAgingReportController
        Inherits ReportController

        ''' <summary>
        ''' The base OnActionExecuting runs first, then ObjectName is set before
        ''' SetSecurityInformation is called.
        ''' </summary>
        Protected Overrides Sub OnActionExecuting(ByVal filterContext As System.Web.Mvc.ActionExecutingContext)
            MyBase.OnActionExecuting(filterContext)
            ObjectName = "ChildAgingReport"
            SetSecurityInformation()

            ' add validations
            Validator.Validations.Add(New ValidateDate("StartDate", "A valid start date is required."))
            Validator.Validations.Add(New ValidateDate("StopDate", "A valid stop date is required."))
            ' Equal start and stop dates pass, and a stop date earlier than the start date fails.
            Validator.Validations.Add(New ValidateDateRange("StartDate", "StopDate", "Stop date must be on or after start date."))
            ' Family and child termination each have a required status list and a required
            ' effective date. These feed the @criFamily* and @criChild* parameters below.
            Validator.Validations.Add(New ValidateNotEmptyListItem("FamilyTerminationStatus", "You must select a family termination status."))
            Validator.Validations.Add(New ValidateDate("FamilyTerminationEffectiveDate", "A valid family termination effective date is required."))
            Validator.Validations.Add(New ValidateNotEmptyListItem("ChildTerminationStatus", "You must select a child termination status."))
            Validator.Validations.Add(New ValidateDate("ChildTerminationEffectiveDate", "A valid child termination effective date is required."))
            Validator.Validations.Add(New ValidateNotEmptyListItem("DivisionID", "You must select a division."))

            ' This is read only after all eight rules are added, so the view gets all of them.
            ViewData("ClientSideValidations") = Validator.ClientSideValidations

        End Sub

        ''' <summary>
        ''' A ModelValidationException from the security check or from building the view becomes a
        ''' notice on the Error view. Other exceptions propagate.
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
        ''' Specialist, program, program group, division and provider fall back to 0, whereas the
        ''' absence report sends DBNull.Value for specialist. ChildAge is converted as a Decimal and
        ''' falls back to DBNull.Value. Both termination statuses fall back to 2, and the dates fall
        ''' back to DBNull.Value.
        ''' </summary>
        Function DisplayReport(ByVal form As FormCollection) As ActionResult
            'Create parameters for report
            Dim reportParameters As List(Of SqlParameter) = New List(Of SqlParameter) From {New SqlParameter("@criDivisionID", DefaultIfEmpty(FixDataType(form("DivisionID"), SqlDbType.Int), 0)),
                                                                                               New SqlParameter("@criProgramID", DefaultIfEmpty(FixDataType(form("ProgramID"), SqlDbType.Int), 0)),
                                                                                               New SqlParameter("@criProgramGroupID", DefaultIfEmpty(FixDataType(form("ProgramGroupID"), SqlDbType.Int), 0)),
                                                                                               New SqlParameter("@criSpecialistID", DefaultIfEmpty(FixDataType(form("SpecialistID"), SqlDbType.Int), 0)),
                                                                                               New SqlParameter("@criChildAge", DefaultIfEmpty(FixDataType(form("ChildAge"), SqlDbType.Decimal), DBNull.Value)),
                                                                                               New SqlParameter("@criStartDate", DefaultIfEmpty(FixDataType(form("StartDate"), SqlDbType.Date), DBNull.Value)),
                                                                                               New SqlParameter("@criStopDate", DefaultIfEmpty(FixDataType(form("StopDate"), SqlDbType.Date), DBNull.Value)),
                                                                                               New SqlParameter("@criFamilyTermStatus", DefaultIfEmpty(FixDataType(form("FamilyTerminationStatus"), SqlDbType.Int), 2)),
                                                                                               New SqlParameter("@criFamilyEffectiveDate", DefaultIfEmpty(FixDataType(form("FamilyTerminationEffectiveDate"), SqlDbType.Date), DBNull.Value)),
                                                                                               New SqlParameter("@criChildTermStatus", DefaultIfEmpty(FixDataType(form("ChildTerminationStatus"), SqlDbType.Int), 2)),
                                                                                               New SqlParameter("@criChildEffectiveDate", DefaultIfEmpty(FixDataType(form("ChildTerminationEffectiveDate"), SqlDbType.Date), DBNull.Value)),
                                                                                               New SqlParameter("@criProviderID", DefaultIfEmpty(FixDataType(form("ProviderID"), SqlDbType.Int), 0))}

            ' All of this state must be in place before Preview is called below.
            Report = New ChildAgingReport()
            CriteriaData = form
            StoredProcedureName = "srptChildAging"
            Parameters = reportParameters.ToArray
            FileName = "ChildAgingReport"

            ' If the isExcelExport field is absent, Preview() runs with no arguments.
            If (form("isExcelExport") IsNot Nothing) Then
                ' Only the first comma-separated value is used. For example, "1,1" gives
                ' exportType(0) = "1".
                Dim exportType As String() = form("isExcelExport").ToString().Split(","c)
                ' A first value of "1" calls Preview(True, "1", True). A first value of "2" calls
                ' Preview(True, "2") without the third argument.
                If exportType(0) = 1 Then
                    Return Preview(True, exportType(0), True)
                ElseIf exportType(0) = 2 Then
                    Return Preview(True, exportType(0))
                End If
            Else
                Return Preview()
            End If

        End Function
    End Class
End Namespace
