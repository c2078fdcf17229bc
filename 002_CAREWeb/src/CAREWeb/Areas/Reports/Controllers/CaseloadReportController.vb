' Runs the caseload report. OnActionExecuting runs before each action: it sets the security object
' names, calls SetSecurityInformation, registers server-side validations for the selection form
' and passes their client-side form and the ProgramSource option to the view. Index checks report
' rights and shows the selection page. DisplayReport turns the posted form into 27
' stored-procedure parameters and five display flags, and stores them with a CaseloadReport on
' inherited members. The inherited Preview then renders or exports the report.
Imports System.Data.SqlClient
Imports CAREData
Imports CAREData.ModelValidation
Imports CAREData.ModelValidation.Validations

Namespace CAREWeb.Areas.Reports.Controllers
   Public Class CaseloadReportController
      Inherits ReportController

#Region "Security"
      Protected Overrides Sub OnActionExecuting(filterContext As System.Web.Mvc.ActionExecutingContext)
         ' The base setup runs first, before the security names below are assigned.
         MyBase.OnActionExecuting(filterContext)

         ' Set object names for security
         ObjectName = "CaseloadReport"
         ' Index checks this second object's view right. Users without that right are shown the
         ' page with RestrictSpecialistByUser set to True.
         RestrictSpecialistByUserSecurityObject = "CaseloadReport_AllowAllSpecialists"

         ' Called only after both security object names above have been assigned.
         SetSecurityInformation()

         ' Set validations

         Validator.Validations.Add(New ValidateNotEmptyListItem("DivisionID", "You must select a division."))
         ' Each rule is keyed by a form field name, so these names must match the fields posted by
         ' the selection page and read in DisplayReport.
         Validator.Validations.Add(New ValidateInteger("ProviderID", "A valid provider ID is required."))
         Validator.Validations.Add(New ValidateNumeric("ChildAgeFrom", "The beginning child age must be a numeric value."))
         Validator.Validations.Add(New ValidateNumeric("ChildAgeTo", "The ending child age must be a numeric value."))
         ' Each range rule pairs a From field with its To field. For example, ChildAgeFrom 5 with
         ' ChildAgeTo 3 fails with this message, while equal values pass.
         Validator.Validations.Add(New ValidateNumericRange("ChildAgeFrom", "ChildAgeTo", "The ending child age must be greater than or equal to the beginning child age."))
         Validator.Validations.Add(New ValidateDate("CertStartDateFrom", "A valid beginning certification start date is required."))
         Validator.Validations.Add(New ValidateDate("CertStartDateTo", "A valid ending certification start date is required."))
         Validator.Validations.Add(New ValidateDateRange("CertStartDateFrom", "CertStartDateTo", "The ending certification start date must be on or after the beginning certification start date."))
         Validator.Validations.Add(New ValidateDate("CertStopDateFrom", "A valid beginning certification stop date is required."))
         Validator.Validations.Add(New ValidateDate("CertStopDateTo", "A valid ending certification stop date is required."))
         Validator.Validations.Add(New ValidateDateRange("CertStopDateFrom", "CertStopDateTo", "The ending certification stop date must be on or after the beginning certification stop date."))
         Validator.Validations.Add(New ValidateDate("EnrollmentStopDateFrom", "A valid beginning enrollment stop date is required."))
         Validator.Validations.Add(New ValidateDate("EnrollmentStopDateTo", "A valid ending enrollment stop date is required."))
         Validator.Validations.Add(New ValidateDateRange("EnrollmentStopDateFrom", "EnrollmentStopDateTo", "The ending enrollment stop date must be on or after the beginning enrollment stop date."))
         Validator.Validations.Add(New ValidateDate("ProgramEffectiveDateFrom", "A valid beginning program effective date is required."))
         Validator.Validations.Add(New ValidateDate("ProgramEffectiveDateTo", "A valid ending program effective date is required."))
         Validator.Validations.Add(New ValidateDateRange("ProgramEffectiveDateFrom", "ProgramEffectiveDateTo", "The ending program effective date must be on or after the beginning program effective date."))
         Validator.Validations.Add(New ValidateDate("EffectiveDateFrom", "A valid beginning schedule effective date is required."))
         Validator.Validations.Add(New ValidateDate("EffectiveDateTo", "A valid ending schedule effective date is required."))
         Validator.Validations.Add(New ValidateDateRange("EffectiveDateFrom", "EffectiveDateTo", "The ending schedule effective date must be on or after the beginning schedule effective date."))
         Validator.Validations.Add(New ValidateDate("ScheduleStartDateFrom", "A valid beginning schedule start date is required."))
         Validator.Validations.Add(New ValidateDate("ScheduleStartDateTo", "A valid ending schedule start date is required."))
         Validator.Validations.Add(New ValidateDateRange("ScheduleStartDateFrom", "ScheduleStartDateTo", "The ending schedule start date must be on or after the beginning schedule start date."))
         Validator.Validations.Add(New ValidateDate("ScheduleStopDateFrom", "A valid beginning schedule stop date is required."))
         Validator.Validations.Add(New ValidateDate("ScheduleStopDateTo", "A valid ending schedule stop date is required."))
         Validator.Validations.Add(New ValidateDateRange("ScheduleStopDateFrom", "ScheduleStopDateTo", "The ending schedule stop date must be on or after the beginning schedule stop date."))

         ' Built only after every rule has been added, so the client-side checks sent to the
         ' browser cover all of them.
         ViewData("ClientSideValidations") = Validator.ClientSideValidations()

         ViewData("programSource") = CAREDataRepository.GetSystemOption("ProgramSource")
      End Sub

      ' Entry point for displaying selection page
      Function Index() As ActionResult
         ' A ModelValidationException raised in this block, such as from the rights check, is
         ' reported through ProcessValidationErrors and DisplayNotice, and the Error view is
         ' shown. Other exceptions are not caught here.
         Try
            CAREDataRepository.CheckSecurityRightsReport()

            ' The flag is negated: a user who can view the allow-all-specialists object gets
            ' False, meaning the specialist choice is not restricted.
            ViewData("RestrictSpecialistByUser") = Not CAREDataRepository.SecurityRepository.FindObjectRights(RestrictSpecialistByUserSecurityObject).CanView

            Return View()
         Catch ex As ModelValidationException
            ProcessValidationErrors(ex, CAREDataRepository)
            DisplayNotice(ex.Message)
            Return View("Error")
         End Try
      End Function

#End Region

#Region "CaseloadReport"
      ''' <summary>
      ''' Reads the same field names that OnActionExecuting validates. The procedure parameters and
      ''' display flags are built, and then one of the Preview overloads is chosen from
      ''' isExcelExport.
      ''' </summary>
      Function DisplayReport(form As FormCollection) As System.Web.Mvc.ActionResult
         ' A bound of 26 gives 27 slots, indices 0 to 26, and each one is filled below. Adding a
         ' procedure parameter means raising this bound.
         Dim params(26) As SqlParameter
         ' create a list for additional report parameters
         Dim additionalParams As New List(Of SqlParameter)

         ' assign parameters
         params(0) = New SqlParameter("@criDivisionID", DefaultIfEmpty(FixDataType(form("DivisionID"), 8), 0))
         ' ID and age fields fall back to 0 when empty after FixDataType, while the date fields
         ' below fall back to DBNull.Value so an empty date reaches the procedure as SQL NULL.
         params(1) = New SqlParameter("@criSpecialistID", DefaultIfEmpty(FixDataType(form("SpecialistID"), 8), 0))
         params(2) = New SqlParameter("@criProviderID", DefaultIfEmpty(FixDataType(form("ProviderID"), 8), 0))
         params(3) = New SqlParameter("@criClassroomID", DefaultIfEmpty(FixDataType(form("ClassroomID"), 8), 0))
         params(4) = New SqlParameter("@criProgramGroupID", DefaultIfEmpty(FixDataType(form("ProgramGroupID"), 8), 0))
         params(5) = New SqlParameter("@criProgramID", DefaultIfEmpty(FixDataType(form("ProgramID"), 8), 0))
         params(6) = New SqlParameter("@criChildAgeFrom", DefaultIfEmpty(FixDataType(form("ChildAgeFrom"), 5), 0))
         params(7) = New SqlParameter("@criChildAgeTo", DefaultIfEmpty(FixDataType(form("ChildAgeTo"), 5), 0))
         params(8) = New SqlParameter("@criScheduleStartDateFrom", DefaultIfEmpty(FixDataType(form("ScheduleStartDateFrom"), 31), DBNull.Value))
         params(9) = New SqlParameter("@criScheduleStartDateTo", DefaultIfEmpty(FixDataType(form("ScheduleStartDateTo"), 31), DBNull.Value))
         params(10) = New SqlParameter("@criScheduleStopDateFrom", DefaultIfEmpty(FixDataType(form("ScheduleStopDateFrom"), 31), DBNull.Value))
         params(11) = New SqlParameter("@criScheduleStopDateTo", DefaultIfEmpty(FixDataType(form("ScheduleStopDateTo"), 31), DBNull.Value))
         params(12) = New SqlParameter("@criCertStartDateFrom", DefaultIfEmpty(FixDataType(form("CertStartDateFrom"), 31), DBNull.Value))
         params(13) = New SqlParameter("@criCertStartDateTo", DefaultIfEmpty(FixDataType(form("CertStartDateTo"), 31), DBNull.Value))
         params(14) = New SqlParameter("@criCertStopDateFrom", DefaultIfEmpty(FixDataType(form("CertStopDateFrom"), 31), DBNull.Value))
         params(15) = New SqlParameter("@criCertStopDateTo", DefaultIfEmpty(FixDataType(form("CertStopDateTo"), 31), DBNull.Value))
         ' The terminated-children checkbox goes through GetCheckboxValue instead of FixDataType,
         ' as the display flags further down do.
         params(16) = New SqlParameter("@criTerminatedChildren", GetCheckboxValue(form("IncludeTerminatedChildren")))
         params(17) = New SqlParameter("@criEffectiveDateFrom", DefaultIfEmpty(FixDataType(form("EffectiveDateFrom"), 31), DBNull.Value))
         params(18) = New SqlParameter("@criEffectiveDateTo", DefaultIfEmpty(FixDataType(form("EffectiveDateTo"), 31), DBNull.Value))
         params(19) = New SqlParameter("@criProgramEffectiveDateFrom", DefaultIfEmpty(FixDataType(form("ProgramEffectiveDateFrom"), 31), DBNull.Value))
         params(20) = New SqlParameter("@criProgramEffectiveDateTo", DefaultIfEmpty(FixDataType(form("ProgramEffectiveDateTo"), 31), DBNull.Value))
         params(21) = New SqlParameter("@criEnrollmentStopDateFrom", DefaultIfEmpty(FixDataType(form("EnrollmentStopDateFrom"), 31), DBNull.Value))
         params(22) = New SqlParameter("@criEnrollmentStopDateTo", DefaultIfEmpty(FixDataType(form("EnrollmentStopDateTo"), 31), DBNull.Value))
         ' The three layout choices are passed as posted, without FixDataType, and default to 0, 2
         ' and 1 respectively when empty.
         params(23) = New SqlParameter("@criReportFormat", DefaultIfEmpty(form("GroupBy"), 0))
         params(24) = New SqlParameter("@criVariable", DefaultIfEmpty(form("Variable"), 2))
         params(25) = New SqlParameter("@CriShowPrimarySpecialist", DefaultIfEmpty(form("ShowPrimarySpecialist"), 1))
         params(26) = New SqlParameter("@criZipCodeGroupID", DefaultIfEmpty(FixDataType(form("ZipCodeGroupID"), 8), 0))

         ' These underscore-named flags are held apart from the procedure parameters and handed to
         ' the report through AdditionalParameters.
         additionalParams.Add(New SqlParameter("_ShowChildren", GetCheckboxValue(form("ShowChildren"))))
         additionalParams.Add(New SqlParameter("_ShowSchedule", GetCheckboxValue(form("ShowSchedule"))))
         additionalParams.Add(New SqlParameter("_Summary", GetCheckboxValue(form("Summary"))))
         additionalParams.Add(New SqlParameter("_PageBreakByGroup", GetCheckboxValue(form("PageBreakByGroup"))))
         additionalParams.Add(New SqlParameter("_ShowCriteria", GetCheckboxValue(form("ShowCriteria"))))

         ' Report, CriteriaData, StoredProcedureName, Parameters, AdditionalParameters and
         ' FileName are inherited members set here before Preview is called, so each branch below
         ' renders with the same values.
         Report = New CaseloadReport()
         CriteriaData = form
         StoredProcedureName = "srptCaseload"
         Parameters = params
         AdditionalParameters = additionalParams.ToArray()
         FileName = "CaseloadReport"

         ' The posted value may hold several comma-separated parts, and only the first part
         ' decides the branch. For example, "2,2" gives exportFormat(0) = "2" and so calls
         ' Preview(True, "2", False).
         If Not form("isExcelExport") Is Nothing Then
            Dim exportFormat() As String
            exportFormat = form("isExcelExport").ToString.Split(",")

            If exportFormat(0) = "1" Then
               Return Preview(True, exportFormat(0), True)
            ElseIf exportFormat(0) = "2" Then
               Return Preview(True, exportFormat(0), False)
            Else
               ' A first part other than "1" or "2", such as "0", falls back to the plain preview.
               Return Preview()
            End If
         Else
            ' With no isExcelExport field posted at all, the plain preview is also used.
            Return Preview()
         End If

      End Function

#End Region

   End Class

End Namespace
