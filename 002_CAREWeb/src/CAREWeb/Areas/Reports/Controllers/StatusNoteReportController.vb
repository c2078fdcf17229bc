Option Explicit On
#Region "Imports"

Imports System.Data.SqlClient
Imports System.Web.Mvc
Imports CAREData
Imports CAREData.ModelValidation
Imports CAREData.ModelValidation.Validations
Imports CAREWeb.Utilities

#End Region


Namespace CAREWeb.Areas.Reports.Controllers
#Region "Status Note Report"

''' <summary>
''' Builds the Family, Child, Provider and Roster status reports from one criteria form.
''' ReportFormat picks the report, its stored procedure and the extra parameters it receives.
''' </summary>
Public Class StatusNoteReportController
    Inherits ReportController


#Region "Page Methods"

    Protected Overrides Sub OnActionExecuting(filterContext As ActionExecutingContext)
        MyBase.OnActionExecuting(filterContext)

        ' Set the Object Name used in Page Security
        ObjectName = "StatusNoteReport"

        ' This runs after ObjectName is set, so the security lookup uses StatusNoteReport.
        SetSecurityInformation()

        ' Edit Checks
        Validator.Validations.Add(New ValidateNotEmptyListItem("DivisionID", "You must select a division."))
        Validator.Validations.Add(New ValidateDate("StartDate", "A valid start date is required."))
        Validator.Validations.Add(New ValidateDate("StopDate", "A valid stop date is required."))
        ' The range rule compares StartDate with StopDate, so it sits after the checks on each
        ' single date.
        Validator.Validations.Add(New ValidateDateRange("StartDate", "StopDate", "Stop date must be on or after start date."))

        'validate number on ChildID (when Alt-106)
        Validator.Validations.Add(New ValidateInteger("ChildID", "A valid child ID is required."))

        'validate number on FamilyID (when Alt-106)
        Validator.Validations.Add(New ValidateInteger("FamilyID", "A valid family ID is required."))

        'validate number on ProviderID (when Alt-106)
        Validator.Validations.Add(New ValidateInteger("ProviderID", "A valid provider ID is required."))

        ' Provide client side validations
        ViewData("ClientSideValidations") = Validator.ClientSideValidations()
    End Sub


    ''' <summary>
    ''' Set the parameters for an ActiveReport and then display the report in the viewer if the user has access.
    ''' </summary>

    Function Index() As ActionResult
        Try
            'Throws SecurityException to base Catch if user does not have right to report.
            CAREDataRepository.CheckSecurityRightsReport()


            ' The view reads these ViewData keys by name, so renaming one here means renaming it
            ' there.
            ViewData("ReportName") = "StatusNoteReport"
            ViewData("ReportDisplayName") = "Status Note"
            ViewData("Specialist") = CAREDataRepository.Specialists(2, 0, 0).OrderBy(Function(e) e.LastName).ToList() ' Get all Active and Inactive Specialists
            ViewData("FamilyStatus") = CAREDataRepository.FamilyStatuses()

            Return View()


            'Throws ModelValidationException to the Catch.
        Catch ex As ModelValidationException
            ProcessValidationErrors(ex, CAREDataRepository)
            DisplayNotice(ex.Message)
            Return View("Error")
        End Try

    End Function


#End Region

#Region "Ajax Methods"
    ''' <summary>
    ''' Return Status List based on StatusOf.
    ''' </summary>
    ''' <param name="statusCategory">Status Of: Family, Child, Provider, Schedule</param>
    <HttpGet>
    Function ReturnStatusList(ByVal statusCategory As Byte) As JsonResult

        ' Declared as Object so that every status type shares the loop below. item.Name and
        ' item.ID are resolved at run time, so each status type must expose both.
        Dim statusList As Object
        Dim statusListDict As New Dictionary(Of String, String)

        ' Any category other than 1 to 4 falls back to family statuses.
        Select Case statusCategory
            Case 1 'Family
                statusList = CAREDataRepository.FamilyStatuses() _
                .AsQueryable.OrderBy(Function(n) n.Name).ToList()

            Case 2 'Child
                statusList = CAREDataRepository.ChildStatuses() _
                .AsQueryable.OrderBy(Function(n) n.Name).OrderBy(Function(e) e.Name).ToList()

            Case 3 'Provider
                statusList = CAREDataRepository.ProviderStatuses() _
                .AsQueryable.OrderBy(Function(n) n.Name).OrderBy(Function(e) e.Name).ToList()

            Case 4 'Schedule
                statusList = CAREDataRepository.ScheduleStatuses() _
                .AsQueryable.OrderBy(Function(n) n.Name).OrderBy(Function(e) e.Name).ToList()

            Case Else
                statusList = CAREDataRepository.FamilyStatuses() _
                .AsQueryable.OrderBy(Function(n) n.Name).OrderBy(Function(e) e.Name).ToList()

        End Select

        ' Added first so the blank choice heads the list. The -1 is stored as the string "-1".
        ' Status names must be unique and none may be blank, because Dictionary.Add throws on a
        ' repeated key.
        statusListDict.Add("", -1) 'Don't show Select; just show blank value

        For Each item In statusList
            statusListDict.Add(item.Name, item.ID.ToString())
        Next

        ' AllowGet is needed because this action answers GET requests. Without it, MVC refuses to
        ' return JSON to a GET.
        Return Json(New With {.statusList = statusListDict}, JsonRequestBehavior.AllowGet)

    End Function
#End Region
    ''' <summary>
    ''' A partial view page allowing the user to select the various parameters
    ''' for the Status Note report.
    ''' </summary>
    ''' <param name="form">Data values submitted by the user for the report.</param>
    ''' <remarks>Include in params the various parameters the Stored procedure expects.
    ''' The ReportController.Preview method then calls CAREDataRepository to return the data set.
    ''' Note that this report has no use for the SimpleParameters global field
    ''' used in many other reports.
    ''' </remarks>
    Function DisplayReport(form As FormCollection) As ActionResult

        ' These four parameters go to every report format. The Select below adds the ones specific
        ' to each format.
        Dim params As New List(Of SqlParameter) From {
         New SqlParameter("@criStatusID", DefaultIfEmpty(FixDataType(form("StatusIDs"), 12), DBNull.Value)), 'pass StatusIDs of Family/Child/Provider/Schedule; retrieved from ReturnStatusList()
         New SqlParameter("@criRedFlagEntries", DefaultIfEmpty(FixDataType(form("RedFlag"), 8), 2)), 'if Null, then Include - which is 2.
         New SqlParameter("@criStartDate", DefaultIfEmpty(FixDataType(form("StartDate"), 31),DBNull.Value)),
         New SqlParameter("@criStopDate", DefaultIfEmpty(FixDataType(form("StopDate"), 31), DBNull.Value))
            }
        ' These names start with an underscore and go to AdditionalParameters, not to the stored
        ' procedure.
        Dim simpParams As New List(Of SqlParameter) From {
         New SqlParameter("_PageBreakByGroup", GetCheckboxValue(form("PageBreakByGroup"))),
         New SqlParameter("_HighlightRedFlag", GetCheckboxValue(form("HighlightRedFlag")))
            }

        'alter selected parameters depending on report format(aka category)
        Select Case System.Convert.ToByte(form("ReportFormat"))
            ' ReportFormat is read with Convert.ToByte. A missing value gives 0 and matches no
            ' case, which leaves Report and StoredProcedureName unset here. Text that is not a
            ' whole number from 0 to 255 throws.
            Case 1 'Family Status

                params.Add(New SqlParameter("@criDivisionID", DefaultIfEmpty(FixDataType(form("DivisionID"), 8), 0)))                                      'if Null, then All, which is 0.
                params.Add(New SqlParameter("@criSpecialistID", DefaultIfEmpty(FixDataType(form("SpecialistIDs"), 12), DBNull.Value)))
                params.Add(New SqlParameter("@criSortBySpecialist", GetCheckboxValue(form("SortBySpecialist"))))
                params.Add(New SqlParameter("@criFamilyID", DefaultIfEmpty(FixDataType(form("FamilyID"), 8), DBNull.Value)))

                params.Add(New SqlParameter("@criSortBy", DefaultIfEmpty(FixDataType(form("SortBy"), 8), DBNull.Value)))


                ' Set the name of the Active Report and Stored Procedure
                Report = New FamilyStatusReport
                StoredProcedureName = "srptFamilyStatus"

            Case 2 'Child Status

                ' Same division default of 0 as the family format.
                params.Add(New SqlParameter("@criDivisionID", DefaultIfEmpty(FixDataType(form("DivisionID"), 8), 0)))
                params.Add(New SqlParameter("@criSpecialistID", DefaultIfEmpty(FixDataType(form("SpecialistIDs"), 12), DBNull.Value)))
                params.Add(New SqlParameter("@criSortBySpecialist", GetCheckboxValue(form("SortBySpecialist"))))
                params.Add(New SqlParameter("@criChildID", DefaultIfEmpty(FixDataType(form("ChildID"), 8), DBNull.Value)))

                params.Add(New SqlParameter("@criSortBy", DefaultIfEmpty(FixDataType(form("SortBy"), 8), DBNull.Value)))

                ' Set the name of the Active Report and Stored Procedure
                Report = New ChildStatusReport
                StoredProcedureName = "srptChildStatus"

            Case 3 'Provider Status

                ' The provider format sends no division filter, no specialist filter and no
                ' SortBySpecialist.
                params.Add(New SqlParameter("@criProviderID", DefaultIfEmpty(FixDataType(form("ProviderID"), 8), DBNull.Value)))
                params.Add(New SqlParameter("@criSortBy", DefaultIfEmpty(FixDataType(form("SortBy"), 8), DBNull.Value)))

                ' Set the name of the Active Report and Stored Procedure
                Report = New ProviderStatusReport
                StoredProcedureName = "srptProviderStatus"


            Case 4 'Roster By Status

                ' Roster sends division, specialist and child, but no sort parameters.
                params.Add(New SqlParameter("@criDivisionID", DefaultIfEmpty(FixDataType(form("DivisionID"), 8), 0)))
                params.Add(New SqlParameter("@criSpecialistID", DefaultIfEmpty(FixDataType(form("SpecialistIDs"), 12), DBNull.Value)))
                params.Add(New SqlParameter("@criChildID", DefaultIfEmpty(FixDataType(form("ChildID"), 8), DBNull.Value)))

                ' Set the name of the Active Report and Stored Procedure
                Report = New RosterByStatusReport
                StoredProcedureName = "srptRosterByStatus"


        End Select

        ' All of these assignments are made before Preview is called below.
        CriteriaData = form
        Parameters = params.ToArray()
        AdditionalParameters = simpParams.ToArray()
        'Set command timeout to 20 minutes.
        Timeout = 1200
        FileName = "StatusNoteReport"

        Dim actionReturned As ActionResult
        ' Only the first comma-separated value of isExcelExport is used.
        If form("isExcelExport") IsNot Nothing Then
            Dim ExportOption As String() = form("isExcelExport").ToString.Split(New Char() {CChar(",")})
            ' ExportOption(0) is a string compared with an integer, so "1" and "2" are converted
            ' before the comparison. Option 1 passes True as the third Preview argument, and
            ' option 2 passes False.
            If ExportOption(0) = 1 Then
                actionReturned = Preview(True, CInt(ExportOption(0)), True)
            ElseIf ExportOption(0) = 2 Then
                actionReturned = Preview(True, CInt(ExportOption(0)), False)
            End If
        Else
            ' Without isExcelExport the report is shown in the viewer rather than exported.
            actionReturned = Preview(False, 0, False)
        End If
        Return actionReturned

    End Function

    <AcceptVerbs(HttpVerbs.Post)>
    Function ExportDisplayReport(form As FormCollection) As ActionResult

        Dim params As New List(Of SqlParameter) From {
         New SqlParameter("@criStatusID", DefaultIfEmpty(FixDataType(form("StatusIDs"), 12), DBNull.Value)), 'pass StatusIDs of Family/Child/Provider/Schedule; retrieved from ReturnStatusList()
         New SqlParameter("@criRedFlagEntries", DefaultIfEmpty(FixDataType(form("RedFlag"), 8), 2)), 'if Null, then Include - which is 2.
         New SqlParameter("@criStartDate", DefaultIfEmpty(FixDataType(form("StartDate"), 31),DBNull.Value)),
         New SqlParameter("@criStopDate", DefaultIfEmpty(FixDataType(form("StopDate"), 31), DBNull.Value))
            }
        Dim simpParams As New List(Of SqlParameter) From {
         New SqlParameter("_PageBreakByGroup", GetCheckboxValue(form("PageBreakByGroup"))),
         New SqlParameter("_HighlightRedFlag", GetCheckboxValue(form("HighlightRedFlag")))
            }

        'alter selected parameters depending on report format(aka category)
        Select Case System.Convert.ToByte(form("ReportFormat"))
            Case 1 'Family Status

                params.Add(New SqlParameter("@criDivisionID", DefaultIfEmpty(FixDataType(form("DivisionID"), 8), 0)))                                      'if Null, then All, which is 0.
                params.Add(New SqlParameter("@criSpecialistID", DefaultIfEmpty(FixDataType(form("SpecialistIDs"), 12), DBNull.Value)))
                params.Add(New SqlParameter("@criSortBySpecialist", GetCheckboxValue(form("SortBySpecialist"))))
                params.Add(New SqlParameter("@criFamilyID", DefaultIfEmpty(FixDataType(form("FamilyID"), 8), DBNull.Value)))

                params.Add(New SqlParameter("@criSortBy", DefaultIfEmpty(FixDataType(form("SortBy"), SqlDbType.Int), DBNull.Value)))

                ' Set the name of the Active Report and Stored Procedure
                Report = New FamilyStatusReport
                StoredProcedureName = "srptFamilyStatus"

            Case 2 'Child Status

                params.Add(New SqlParameter("@criDivisionID", DefaultIfEmpty(FixDataType(form("DivisionID"), 8), 0)))
                params.Add(New SqlParameter("@criSpecialistID", DefaultIfEmpty(FixDataType(form("SpecialistIDs"), 12), DBNull.Value)))
                params.Add(New SqlParameter("@criSortBySpecialist", GetCheckboxValue(form("SortBySpecialist"))))
                params.Add(New SqlParameter("@criChildID", DefaultIfEmpty(FixDataType(form("ChildID"), 8), DBNull.Value)))

                params.Add(New SqlParameter("@criSortBy", DefaultIfEmpty(FixDataType(form("SortBy"), SqlDbType.Int), DBNull.Value)))

                ' Set the name of the Active Report and Stored Procedure
                Report = New ChildStatusReport
                StoredProcedureName = "srptChildStatus"

            Case 3 'Provider Status

                ' The provider format sends only the provider ID and sort order on top of the shared parameters.
                params.Add(New SqlParameter("@criProviderID", DefaultIfEmpty(FixDataType(form("ProviderID"), 8), DBNull.Value)))
                params.Add(New SqlParameter("@criSortBy", DefaultIfEmpty(FixDataType(form("SortBy"), SqlDbType.Int), DBNull.Value)))

                ' Set the name of the Active Report and Stored Procedure
                Report = New ProviderStatusReport
                StoredProcedureName = "srptProviderStatus"


            Case 4 'Roster By Status

                params.Add(New SqlParameter("@criDivisionID", DefaultIfEmpty(FixDataType(form("DivisionID"), 8), 0)))
                params.Add(New SqlParameter("@criSpecialistID", DefaultIfEmpty(FixDataType(form("SpecialistIDs"), 12), DBNull.Value)))
                params.Add(New SqlParameter("@criChildID", DefaultIfEmpty(FixDataType(form("ChildID"), 8), DBNull.Value)))

                ' Set the name of the Active Report and Stored Procedure
                Report = New RosterByStatusReport
                StoredProcedureName = "srptRosterByStatus"


        End Select

        CriteriaData = form
        Parameters = params.ToArray()
        AdditionalParameters = simpParams.ToArray()
        'Set command timeout to 20 minutes.
        Timeout = 1200
        FileName = "StatusNoteReport"

        Dim actionReturned As ActionResult
        If form("isExcelExport") IsNot Nothing Then
            Dim ExportOption As String() = form("isExcelExport").ToString.Split(New Char() {CChar(",")})
            ' Unlike DisplayReport, any numeric first value is passed straight to Preview. A
            ' non-numeric one makes CInt throw.
            actionReturned = Preview(True, CInt(ExportOption(0)), True)
        Else
            actionReturned = Preview(False, 0, False)
        End If
        Return actionReturned

    End Function

End Class
#End Region
End Namespace
