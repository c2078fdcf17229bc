' Serves the attendance and enrollment report page and turns its posted criteria into report
' settings. OnActionExecuting runs before each action to set ObjectName and security information
' and to register the field validations, and the view reads their client-side form from ViewData.
' Index checks report rights and shows the criteria view, or switches to the Error view when a
' ModelValidationException is raised. DisplayReport builds stored procedure parameters and extra
' report values, including the adjustment-factor label text. It then fills the inherited report
' settings, sets a Timeout, and calls Preview with flags chosen from the isExcelExport field.
Imports System.Web.Mvc
Imports CAREData
Imports CAREData.ModelValidation
Imports CAREData.ModelValidation.Validations
Imports CAREWeb.Utilities

Namespace CAREWeb.Areas.Reports.Controllers

    Public Class AttendanceEnrollmentReportController
        Inherits ReportController

        ''' <summary>
        ''' As in the other report controllers, the base call runs first, and ObjectName is assigned
        ''' before SetSecurityInformation. Rules are added again on every action execution.
        ''' </summary>
        Protected Overrides Sub OnActionExecuting(filterContext As ActionExecutingContext)
            MyBase.OnActionExecuting(filterContext)
            ObjectName = "AttendanceEnrollmentReport"
            SetSecurityInformation()

            Validator.Validations.Add(New ValidateNotEmptyListItem("DivisionID", "You must select a division."))
            Validator.Validations.Add(New ValidateInteger("FamilyID", "A valid family ID is required."))
            Validator.Validations.Add(New ValidateInteger("ChildID", "A valid child ID is required."))
            Validator.Validations.Add(New ValidateInteger("ProviderID", "A valid provider ID is required."))
            Validator.Validations.Add(New ValidateDate("StartDate", "A valid attendance period start date is required."))
            Validator.Validations.Add(New ValidateDate("StopDate", "A valid attendance period stop date is required."))
            ' Together with the ValidateDate rules above, each attendance date is checked both for
            ' format and for being present. The AR transaction report registers only the format
            ' rules for its dates.
            Validator.Validations.Add(New ValidateNotEmpty("StartDate", "You must enter an attendance period start date."))
            Validator.Validations.Add(New ValidateNotEmpty("StopDate", "You must enter an attendance period stop date."))
            Validator.Validations.Add(New ValidateDateRange("StartDate", "StopDate", "The attendance period stop date must be on or after the attendance period start date."))
            ' Ages are validated as numbers rather than integers, which matches the Decimal type
            ' used for @criChildAgeFrom and @criChildAgeTo below. The range rule compares
            ' ChildAgeFrom against ChildAgeTo.
            Validator.Validations.Add(New ValidateNumeric("ChildAgeFrom", "The beginning child age must be a numeric value."))
            Validator.Validations.Add(New ValidateNumeric("ChildAgeTo", "The ending child age must be a numeric value."))
            Validator.Validations.Add(New ValidateNumericRange("ChildAgeFrom", "ChildAgeTo", "The ending child age must be greater than or equal to the beginning child age."))

            ViewData("ClientSideValidations") = Validator.ClientSideValidations

        End Sub

        ' GET: Reports/AttendanceEnrollmentReport
        Function Index() As ActionResult
            ' Only a ModelValidationException is caught. It becomes a notice on the Error view,
            ' and any other exception propagates.
            Try
                CAREDataRepository.CheckSecurityRightsReport()
                Return View()
            Catch ex As ModelValidationException
                ProcessValidationErrors(ex, CAREDataRepository)
                DisplayNotice(ex.Message)
                Return View("Error")
            End Try
        End Function


        ' POST: Reports/AttendanceEnrollmentReport/DisplayReport
        Function DisplayReport(ByVal form As FormCollection) As ActionResult
            ' Define the parameters that will be used for the SQL stored procedure.
            Dim parameters As New List(Of SqlClient.SqlParameter)
            ' Here every optional ID falls back to 0 rather than DBNull.Value. Only the two dates
            ' fall back to DBNull.Value, unlike several ID fields in the AR transaction report.
            parameters.Add(New SqlClient.SqlParameter("@criStartDate", DefaultIfEmpty(FixDataType(form("StartDate"), SqlDbType.Date), DBNull.Value)))
            parameters.Add(New SqlClient.SqlParameter("@criStopDate", DefaultIfEmpty(FixDataType(form("StopDate"), SqlDbType.Date), DBNull.Value)))
            parameters.Add(New SqlClient.SqlParameter("@criDivisionID", DefaultIfEmpty(FixDataType(form("DivisionID"), SqlDbType.Int), 0)))
            parameters.Add(New SqlClient.SqlParameter("@criFamilyID", DefaultIfEmpty(FixDataType(form("FamilyID"), SqlDbType.Int), 0)))
            parameters.Add(New SqlClient.SqlParameter("@criChildID", DefaultIfEmpty(FixDataType(form("ChildID"), SqlDbType.Int), 0)))
            parameters.Add(New SqlClient.SqlParameter("@criChildAgeFrom", DefaultIfEmpty(FixDataType(form("ChildAgeFrom"), SqlDbType.Decimal), 0)))
            parameters.Add(New SqlClient.SqlParameter("@criChildAgeTo", DefaultIfEmpty(FixDataType(form("ChildAgeTo"), SqlDbType.Decimal), 0)))
            parameters.Add(New SqlClient.SqlParameter("@criSpecialNeedID", DefaultIfEmpty(FixDataType(form("SpecialNeedID"), SqlDbType.Int), 0)))
            parameters.Add(New SqlClient.SqlParameter("@criAbsenceTypeID", DefaultIfEmpty(FixDataType(form("AbsenceTypeID"), SqlDbType.Int), 0)))
            parameters.Add(New SqlClient.SqlParameter("@criProviderID", DefaultIfEmpty(FixDataType(form("ProviderID"), SqlDbType.Int), 0)))
            parameters.Add(New SqlClient.SqlParameter("@criClassroomID", DefaultIfEmpty(FixDataType(form("ClassroomID"), SqlDbType.Int), 0)))
            parameters.Add(New SqlClient.SqlParameter("@criProgramGroupID", DefaultIfEmpty(FixDataType(form("ProgramGroupID"), SqlDbType.Int), 0)))
            parameters.Add(New SqlClient.SqlParameter("@criProgramID", DefaultIfEmpty(FixDataType(form("ProgramID"), SqlDbType.Int), 0)))
            ' The same DisplayAdjustmentFactors field is sent here as an Int parameter, and the
            ' Select Case below reads it a second time as a Byte for the label text.
            parameters.Add(New SqlClient.SqlParameter("@criDisplayAdjFactors", DefaultIfEmpty(FixDataType(form("DisplayAdjustmentFactors"), SqlDbType.Int), 0)))
            ' This is the only stored procedure parameter not wrapped in DefaultIfEmpty, so the
            ' FixDataType result for the checkbox goes to the procedure as returned. The same
            ' field also feeds _GroupByProgram through GetCheckboxValue.
            parameters.Add(New SqlClient.SqlParameter("@criGroupByProgram", FixDataType(form("GroupByProgram"), SqlDbType.Bit)))

            ' These underscore-named values reach the report through AdditionalParameters, apart
            ' from the stored procedure parameters.
            Dim additionalParameters As New List(Of SqlClient.SqlParameter)

            ' Create the adjustment factor text to pass to the report.
            Dim adjFactorText As String = ""
            ' A missing or empty DisplayAdjustmentFactors field converts to 0 and gives "None". A
            ' value other than 0, 1 or 2 leaves the text empty. Text that is not a whole number
            ' from 0 to 255 throws before the report is built.
            Select Case If(String.IsNullOrEmpty(form("DisplayAdjustmentFactors")), CByte(0), Convert.ToByte(form("DisplayAdjustmentFactors")))

                Case 0
                    adjFactorText = "None"

                Case 1
                    adjFactorText = "CDNFS 8501"

                Case 2
                    adjFactorText = "CDNFS 9500"

            End Select
            ' This carries the label chosen above. For example, a posted "2" sends "CDNFS 9500"
            ' here, while @criDisplayAdjFactors receives 2.
            additionalParameters.Add(New SqlClient.SqlParameter("_AdjustmentFactorText", adjFactorText))
            additionalParameters.Add(New SqlClient.SqlParameter("_GroupByProgram", GetCheckboxValue(form("GroupByProgram"))))
            additionalParameters.Add(New SqlClient.SqlParameter("_Summary", GetCheckboxValue(form("Summary"))))

            Report = New AttendanceEnrollmentReport()
            CriteriaData = form
            StoredProcedureName = "srptAttendanceEnrollment"
            ' 560 * 10 evaluates to 5600. It is set before Preview runs; the AR transaction report
            ' does not assign Timeout.
            Timeout = 560 * 10
            ' ToArray copies the lists into new arrays after every Add has run, so any later Add
            ' to the lists would not reach these settings.
            Me.Parameters = parameters.ToArray
            Me.AdditionalParameters = additionalParameters.ToArray
            FileName = "AttendanceEnrollmentReport"

            ' When the field is posted more than once, the form joins the values with commas, so
            ' only the first item is tested. A missing field gives a plain preview.
            If form("isExcelExport") IsNot Nothing Then
                Dim values As String() = form("isExcelExport").ToString.Split(",")
                ' The first item is compared with the number 1, not the string "1", so Visual
                ' Basic converts it to a number. Both "01" and "1" match, and CInt then passes 1
                ' to Preview.
                If values(0) = 1 Then
                    ' Preview as Excel
                    Return Preview(True, CInt(values(0)), True)
                ElseIf values(0) = 2 Then
                    ' A first item of 2 selects Excel output with the last flag set to False, the
                    ' same call the AR transaction report makes for "2".
                    Return Preview(True, CInt(values(0)), False)
                End If
            Else
                ' Call Preview function
                Return Preview(False, 0, False)
            End If


        End Function

    End Class

End Namespace
