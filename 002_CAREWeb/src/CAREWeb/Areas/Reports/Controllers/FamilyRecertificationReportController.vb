' Serves the family recertification report, whose date range filters on certification stop dates.
' The action filter registers security, a specialist-restriction security object and validation
' rules for every request. Index checks report rights and tells the view whether the user may
' choose any specialist. DisplayReport converts the posted criteria into the
' srptFamilyRecertification parameter list plus a second list of display options; this includes
' two inverted termination-status codes and several checkbox options. It stores both lists on
' inherited members, then calls Preview.
Imports CAREData.ModelValidation
Imports CAREData.ModelValidation.Validations
Imports CAREWeb.CAREWeb.Areas.Reports.Models
Imports System.Web.Mvc
Imports System.Data.SqlClient

Namespace CAREWeb.Areas.Reports.Controllers
    Public Class FamilyRecertificationReportController
        Inherits ReportController

        Protected Overrides Sub OnActionExecuting(ByVal filterContext As System.Web.Mvc.ActionExecutingContext)
            MyBase.OnActionExecuting(filterContext)

            Me.ObjectName = "FamilyRecertificationReport"

            ' Names the security object whose view right decides whether any specialist may be
            ' chosen. It is set before SetSecurityInformation runs.
            Me.RestrictSpecialistByUserSecurityObject = "FamilyRecertificationReport_AllowAllSpecialists"

            Me.SetSecurityInformation()

            Me.Validator.Validations.Add(New ValidateNotEmptyListItem("DivisionID", "You must select a division."))
            Me.Validator.Validations.Add(New ValidateDate("StartDate", "A valid beginning certification stop date is required."))
            Me.Validator.Validations.Add(New ValidateDate("StopDate", "A valid ending certification stop date is required."))
            Me.Validator.Validations.Add(New ValidateDateRange("StartDate", "StopDate", "The ending certification stop date must be on or after the beginning certification stop date."))
            Me.Validator.Validations.Add(New ValidateNotEmpty("StartDate", "You must enter a beginning certification stop date."))
            Me.Validator.Validations.Add(New ValidateNotEmpty("StopDate", "You must enter an ending certification stop date."))
            ' A sort option must be chosen. Its value is later passed both as @criSortOption and
            ' as the raw _SortBy text.
            Me.Validator.Validations.Add(New ValidateNotEmptyListItem("SortBy", "You must select a sort option."))

            Me.ViewData("ClientSideValidations") = Me.Validator.ClientSideValidations
        End Sub

        Function Index() As ActionResult

            Try

                Me.CAREDataRepository.CheckSecurityRightsReport()

                ' The flag is the inverse of the view right. Users without view rights on the
                ' allow-all object get RestrictSpecialistByUser set to True.
                Me.ViewData("RestrictSpecialistByUser") = Not Me.CAREDataRepository.SecurityRepository.FindObjectRights(Me.RestrictSpecialistByUserSecurityObject).CanView

                Return MyBase.View()

            Catch ex As ModelValidationException

                Me.ProcessValidationErrors(ex, Me.CAREDataRepository)

                Dim message As String = ex.Message
                Me.DisplayNotice(message)

                Return MyBase.View("Error")

            End Try

        End Function

        Public Function DisplayReport(ByVal form As FormCollection) As ActionResult

            '-----------------------------------------------------------
            ' DisplayReport
            '-----------------------------------------------------------

            Dim parms As New List(Of SqlParameter)

            parms.Add(New SqlParameter("@criDivisionID", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("DivisionID"), SqlDbType.Int), 0)))
            ' Division and program group fall back to 0, but an empty specialist or provider is
            ' sent as DBNull.
            parms.Add(New SqlParameter("@criSpecialistID", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("SpecialistID"), SqlDbType.Int), DBNull.Value)))
            parms.Add(New SqlParameter("@criProgramGroupID", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("ProgramGroupID"), SqlDbType.Int), 0)))
            parms.Add(New SqlParameter("@criProviderID", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("ProviderID"), SqlDbType.Int), DBNull.Value)))
            parms.Add(New SqlParameter("@criStartDate", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("StartDate"), SqlDbType.Date), DBNull.Value)))
            parms.Add(New SqlParameter("@criStopDate", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("StopDate"), SqlDbType.Date), DBNull.Value)))
            ' Sort falls back to option 1 when no value is posted.
            parms.Add(New SqlParameter("@criSortOption", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("SortBy"), SqlDbType.Int), 1)))

            Dim familyTermValue As Byte = 0
            ' The form code is inverted before it reaches the procedure: 0 becomes 2, 1 stays 1,
            ' and 2 becomes 0. A missing field converts to 0 and so sends 2. Any other number
            ' leaves the initial 0.
            Select Case Convert.ToByte(form("FamilyTerminationStatus"))
                Case 0
                    familyTermValue = 2
                Case 1
                    familyTermValue = 1
                Case 2
                    familyTermValue = 0
            End Select
            parms.Add(New SqlParameter("@criFamilyTerm", Utilities.DefaultIfEmpty(Utilities.FixDataType(familyTermValue, SqlDbType.Int), 1)))

            Dim childTermValue As Byte = 0
            ' Child termination status uses the same inverted mapping as the family status. For
            ' example, a posted 0 is sent as 2.
            Select Case Convert.ToByte(form("ChildTerminationStatus"))
                Case 0
                    childTermValue = 2
                Case 1
                    childTermValue = 1
                Case 2
                    childTermValue = 0
            End Select

            parms.Add(New SqlParameter("@criChildTerm", Utilities.DefaultIfEmpty(Utilities.FixDataType(childTermValue, SqlDbType.Int), 1)))
            ' Agency-owned center and language fall back to 2 rather than 0 when empty.
            parms.Add(New SqlParameter("@criAgencyOwnedCenter", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("AgencyOwnedCenter"), SqlDbType.Int), 2)))
            parms.Add(New SqlParameter("@criLanguage", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("Language"), SqlDbType.Int), 2)))
            ' Checkbox fields are read through GetCheckboxValue rather than the type conversion
            ' used for the other criteria.
            parms.Add(New SqlParameter("@criRequireActiveSchedule", Utilities.GetCheckboxValue(form("RequireActiveSchedule"))))
            parms.Add(New SqlParameter("@criShowChildren", Utilities.GetCheckboxValue(form("ShowChildren"))))
            parms.Add(New SqlParameter("@criShowSchedule", Utilities.GetCheckboxValue(form("ShowSchedules"))))
            parms.Add(New SqlParameter("@criShowCriteria", Utilities.GetCheckboxValue(form("ShowCriteria"))))
            ' ShowPrimarySpecialist is passed as the posted text with 1 as the fallback, skipping
            ' the type conversion used for the other fields.
            parms.Add(New SqlParameter("@criShowPrimarySpecialist", Utilities.DefaultIfEmpty(form("ShowPrimarySpecialist"), 1)))

            ' A second list carries the display options and the raw SortBy text alongside the
            ' procedure parameters. It is stored apart from Parameters and its names lack the @
            ' prefix.
            Dim additional As New List(Of SqlParameter)
            additional.Add(New SqlParameter("_ShowChildren", Utilities.GetCheckboxValue(form("ShowChildren"))))
            additional.Add(New SqlParameter("_ShowSchedules", Utilities.GetCheckboxValue(form("ShowSchedules"))))
            additional.Add(New SqlParameter("_ShowCriteria", Utilities.GetCheckboxValue(form("ShowCriteria"))))
            additional.Add(New SqlParameter("_SortBy", form("SortBy")))

            Me.Report = New FamilyRecertificationReport
            Me.CriteriaData = form
            Me.StoredProcedureName = "srptFamilyRecertification"
            Me.Parameters = parms.ToArray
            Me.AdditionalParameters = additional.ToArray
            Me.FileName = "FamilyRecertificationReport"

            If form("isExcelExport") IsNot Nothing Then
                ' Only the first comma-separated value picks the export. A value of 1 calls
                ' Preview with the last argument True, and 2 calls it with that argument False.
                Dim exportValues() As String = form("isExcelExport").ToString.Split(",")
                If exportValues(0) = 1 Then
                    Return Me.Preview(True, exportValues(0), True)
                ElseIf exportValues(0) = 2 Then
                    Return Me.Preview(True, exportValues(0), False)
                End If
            Else
                ' No isExcelExport field means a plain preview.
                Return Me.Preview(False, 0, False)  'just do regular preview
            End If


        End Function



    End Class
End Namespace
