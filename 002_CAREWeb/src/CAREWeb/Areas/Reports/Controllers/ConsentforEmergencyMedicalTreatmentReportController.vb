' Drives the consent for emergency medical treatment report. Before each action it gets a child
' repository, registers filter validations and puts default schedule dates in ViewData. Index
' checks report rights. Criteria renders the criteria partial view for one child and that child's
' family. DisplayReport converts the posted filters into parameters for
' srptEmergencyMedicalTreatment and calls the inherited Preview, using the same export branching
' as ComplianceReportController.
Imports System.Data.SqlClient
Imports System.Web.Mvc
Imports CAREData.ModelValidation
Imports CAREData.ModelValidation.Validations

Namespace CAREWeb.Areas.Reports.Controllers
Public Class ConsentForEmergencyMedicalTreatmentReportController
    Inherits ReportController

    ''' <summary>
    ''' This field is filled in OnActionExecuting after the base handler runs, so it is ready only
    ''' while an action runs. Criteria relies on it.
    ''' </summary>
    Dim ChildRepository As CAREData.ChildRepository

    Protected Overrides Sub OnActionExecuting(filterContext As System.Web.Mvc.ActionExecutingContext)
        MyBase.OnActionExecuting(filterContext)
        ChildRepository = CareDataRepository.ChildRepository(0)
        ObjectName = "ConsentForEmergencyMedicalTreatmentReport"
        SetSecurityInformation()

        ' Validations for the page as a whole
        Validator.Validations.Add(New ValidateNotEmptyListItem("DivisionID", "You must select a division."))
        Validator.Validations.Add(New ValidateNotEmptyListItem("AgencyOwnedCenter", "You must select an agency owned center filter."))
        Validator.Validations.Add(New ValidateDate("ScheduleDateFrom", "A valid schedule start date is required."))
        Validator.Validations.Add(New ValidateDate("ScheduleDateTo", "A valid schedule stop date is required."))
        Validator.Validations.Add(New ValidateDateRange("ScheduleDateFrom", "ScheduleDateTo", "The schedule stop date cannot occur earlier than the schedule start date."))
        ' Child, family and provider IDs are checked as integers, matching the Int parameters that
        ' DisplayReport builds.
        Validator.Validations.Add(New ValidateInteger("ChildID", "A valid child ID is required."))
        Validator.Validations.Add(New ValidateInteger("FamilyID", "A valid family ID is required."))
        Validator.Validations.Add(New ValidateInteger("ProviderID", "A valid provider ID is required."))
        ViewData("ClientSideValidations") = Validator.ClientSideValidations
        ' Both default schedule dates are today's date with the time part set to midnight.
        ViewData("StartDate") = DateTime.Now.Date
        ViewData("StopDate") = DateTime.Now.Date

    End Sub

    Function Index() As ActionResult
        Try
            CareDataRepository.CheckSecurityRightsReport()

            Return Me.View()
        Catch ex As ModelValidationException
            ProcessValidationErrors(ex, CareDataRepository)
            DisplayNotice(ex.Message)
            Return Me.View("Error")
        End Try

    End Function

    ''' <summary>
    ''' id must have a value, because id.Value throws on an empty Integer?. The child's FamilyID is
    ''' looked up and passed, together with the child ID and the username, to the _Criteria partial
    ''' view.
    ''' </summary>
    Function Criteria(ByVal id As Integer?) As ActionResult
        'Get the selected child
        Dim FamilyID As Integer = ChildRepository.Find(id.Value).FamilyID
        ViewData("ChildID") = id
        ViewData("FamilyID") = FamilyID
        ViewData("UserName") = CareDataRepository.Username


        Return MyBase.View("_Criteria")

    End Function

    Function DisplayReport(ByVal form As FormCollection) As ActionResult

        'Punch the report parameters into a list
        Dim ParameterList As New List(Of SqlParameter)
        ' After FixDataType converts each value to its SQL type, unselected IDs and the agency
        ' owned center filter fall back to 0. Empty schedule dates fall back to DBNull.Value.
        ParameterList.Add(New SqlParameter("@criDivisionID", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("DivisionID"), SqlDbType.Int), 0)))
        ParameterList.Add(New SqlParameter("@criFamilyID", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("FamilyID"), SqlDbType.Int), 0)))
        ParameterList.Add(New SqlParameter("@criChildID", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("ChildID"), SqlDbType.Int), 0)))
        ParameterList.Add(New SqlParameter("@criProviderID", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("ProviderID"), SqlDbType.Int), 0)))
        ParameterList.Add(New SqlParameter("@criAgencyOwnedCenter", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("AgencyOwnedCenter"), SqlDbType.TinyInt), 0)))
        ParameterList.Add(New SqlParameter("@criScheduleDateFrom", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("ScheduleDateFrom"), SqlDbType.Date), DBNull.Value)))
        ParameterList.Add(New SqlParameter("@criScheduleDateTo", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("ScheduleDateTo"), SqlDbType.Date), DBNull.Value)))

        'Show the report
        Report = New ConsentforEmergencyMedicalTreatmentReport()
        CriteriaData = form
        StoredProcedureName = "srptEmergencyMedicalTreatment"
        Parameters = ParameterList.ToArray()
        FileName = "ConsentForEmergencyMedicalTreatmentReport"

        ' The first comma-separated value of isExcelExport chooses export mode 1 or 2. If the
        ' field is absent, an ordinary preview is produced.
        If Not form("isExcelExport") Is Nothing Then
            Dim ArrExportV As String() = form("isExcelExport").ToString.Split(",")
            If ArrExportV(0) = 1 Then
                Return Preview(True, ArrExportV(0), True)
            ElseIf ArrExportV(0) = 2 Then
                Return Preview(True, ArrExportV(0), False)
            End If
        Else
            Return Preview(False, 0, False)
        End If

    End Function

End Class
End Namespace
