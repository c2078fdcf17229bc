' Builds a report from a stored procedure and keeps per-division header text that is printed with
' it. OnActionExecuting runs before each action. It sets the object name, creates the header
' repository for the signed-in user, sets security information and registers the form validations
' that views receive for client-side checks. Index checks report rights and prefills the previous
' calendar quarter as the date range. DisplayReport turns form fields into procedure parameters,
' adds the division's header values as extra parameters and hands both to Preview. ModifyHeader
' and SaveHeader load a division's header, or create one if none exists, and save edits through
' the same repository.
Imports System.Data.SqlClient
Imports System.Web.Mvc
Imports CAREData


Namespace CAREWeb.Areas.Reports.Controllers
    Public Class FENVARIO9516DReportController
        Inherits ReportController

        ''' <summary>
        ''' Assigned only in OnActionExecuting, so every action relies on that hook having run first
        ''' in the same request.
        ''' </summary>
        Private HeaderRepository As FENVARIO9516DReportHeaderRepository

#Region " Constructors "

        ''' <summary>
        ''' The base hook runs first, and then this controller's object name, repository, security
        ''' information and validations are set for the request.
        ''' </summary>
        Protected Overrides Sub OnActionExecuting(filterContext As System.Web.Mvc.ActionExecutingContext)
            MyBase.OnActionExecuting(filterContext)

            ObjectName = "FENVARIO9516DReport"
            ' The repository gets the shared entity context and the current user's name, so header
            ' reads and writes run under that user.
            HeaderRepository = New FENVARIO9516DReportHeaderRepository(CAREDataRepository.Entities, User.Identity.Name)

            SetSecurityInformation()

            'Setup model validations
            Validator.Validations.Add(New ModelValidation.Validations.ValidateNotEmptyListItem("DivisionID", "You must select a division."))
            Validator.Validations.Add(New ModelValidation.Validations.ValidateNotEmptyListItem("AgencyOwnedCenter", "You must select an agency owned center filter."))
            Validator.Validations.Add(New ModelValidation.Validations.ValidateDate("StartDate", "A valid start date is required."))
            Validator.Validations.Add(New ModelValidation.Validations.ValidateDate("StopDate", "A valid stop date is required."))
            ' The range rule compares the two date fields. The separate not-empty rules below give
            ' their own messages when a date is left blank.
            Validator.Validations.Add(New ModelValidation.Validations.ValidateDateRange("StartDate", "StopDate", "The stop date cannot occur earlier than the start date."))
            Validator.Validations.Add(New ModelValidation.Validations.ValidateNotEmpty("StartDate", "You must enter a start date."))
            Validator.Validations.Add(New ModelValidation.Validations.ValidateNotEmpty("StopDate", "You must enter a stop date."))
            Validator.Validations.Add(New ModelValidation.Validations.ValidateNotEmptyListItem("DataSource", "You must select a data source."))
            Validator.Validations.Add(New ModelValidation.Validations.ValidateNotEmptyListItem("ProgramGroupID", "You must select a program group."))
            Validator.Validations.Add(New ModelValidation.Validations.ValidateNotEmptyListItem("ProgramID", "You must select a program."))

            ' ProviderID gets only an integer check and no not-empty rule, unlike the list
            ' selections above.
            Validator.Validations.Add(New ModelValidation.Validations.ValidateInteger("ProviderID", "A valid provider ID is required."))

            ' Views read this list to emit the client-side versions of the rules just registered.
            ViewData("ClientSideValidations") = Validator.ClientSideValidations
        End Sub

#End Region

#Region " Actions "

        Function Index() As ActionResult
            Try
                ' If the rights check raises a ModelValidationException, its errors are recorded
                ' and the user gets a 403 instead of the criteria page.
                CAREDataRepository.CheckSecurityRightsReport()
            Catch ex As ModelValidation.ModelValidationException
                ProcessValidationErrors(ex, CAREDataRepository)
                Return New HttpStatusCodeResult(403, "Forbidden")
            End Try

            'Add in the start and stop time
            Dim baseYear As Integer = DatePart(DateInterval.Year, System.DateTime.Today)
            Dim startDate As Date? = Nothing
            Dim stopDate As Date? = Nothing

            ' Picks the quarter before the current one. A month of 5 matches the case 4, 5, 6 and
            ' gives January 1 to March 31 of this year. Months 1 to 3 roll back to October 1 to
            ' December 31 of the prior year.
            Select Case DatePart(DateInterval.Month, Date.Today)
                Case 1, 2, 3
                    startDate = DateSerial(baseYear - 1, 10, 1)
                    stopDate = DateSerial(baseYear - 1, 12, 31)
                Case 4, 5, 6
                    startDate = DateSerial(baseYear, 1, 1)
                    stopDate = DateSerial(baseYear, 3, 31)
                Case 7, 8, 9
                    startDate = DateSerial(baseYear, 4, 1)
                    stopDate = DateSerial(baseYear, 6, 30)
                Case 10, 11, 12
                    startDate = DateSerial(baseYear, 7, 1)
                    stopDate = DateSerial(baseYear, 9, 30)
            End Select

            ViewData("StartDate") = startDate
            ViewData("StopDate") = stopDate

            Return View()
        End Function

        Function DisplayReport(form As FormCollection) As ActionResult
            'Setup the parameters
            Dim alParameters As New List(Of SqlParameter)

            ' Each form value is converted with FixDataType to its SQL type and then given a
            ' fallback through DefaultIfEmpty. The fallback is 0 for bit and integer criteria and
            ' DBNull for dates.
            alParameters.Add(New SqlParameter("@criOption", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("DataSource"), SqlDbType.Bit), 0)))
            alParameters.Add(New SqlParameter("@criDivisionID", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("DivisionID"), SqlDbType.Int), 0)))
            alParameters.Add(New SqlParameter("@criStartDate", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("StartDate"), SqlDbType.Date), DBNull.Value)))
            alParameters.Add(New SqlParameter("@criStopDate", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("StopDate"), SqlDbType.Date), DBNull.Value)))
            alParameters.Add(New SqlParameter("@criProgramGroupID", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("ProgramGroupID"), SqlDbType.Int), 0)))
            alParameters.Add(New SqlParameter("@criProgramID", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("ProgramID"), SqlDbType.Int), 0)))
            alParameters.Add(New SqlParameter("@criProviderID", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("ProviderID"), SqlDbType.Int), 0)))
            ' AgencyOwnedCenter is the only criterion whose fallback is 1 rather than 0.
            alParameters.Add(New SqlParameter("@criAgencyOwnedCenter", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("AgencyOwnedCenter"), SqlDbType.Int), 1)))


            'Set the additional parameters
            Dim header As FENVARIO9516DReportHeader = HeaderRepository.Find(form("DivisionID"))
            ' When the division has no saved header, a new unsaved record from the repository
            ' supplies the values, so the extra parameters below can still be built.
            If IsNothing(header) Then
                header = HeaderRepository.[New](form("DivisionID"))
            End If

            Dim alAdditionalParameters As New List(Of SqlParameter)
            ' These underscore-named values go to the report through AdditionalParameters. They
            ' are separate from the stored procedure's @cri parameters.
            alAdditionalParameters.Add(New SqlParameter("_AgencyName", header.AgencyName))
            alAdditionalParameters.Add(New SqlParameter("_County", header.County))
            alAdditionalParameters.Add(New SqlParameter("_VendorCode", header.VendorCode))
            alAdditionalParameters.Add(New SqlParameter("_FENVARIOAnalyst", header.FENVARIOAnalyst))
            alAdditionalParameters.Add(New SqlParameter("_ContractNumber", header.ContractNumber))


            'setup the report
            Report = New FENVARIO9516DReport

            ' The base class's report state is set here, and Preview below produces the output
            ' from it.
            CriteriaData = form
            StoredProcedureName = "srptFENVARIO9516D"
            Parameters = alParameters.ToArray()
            AdditionalParameters = alAdditionalParameters.ToArray()
            FileName = "FENVARIO9516DReport"

            ' isExcelExport is split on commas and only its first item is tested. A value of 1
            ' calls Preview(True, 1, True) and a value of 2 calls Preview(True, 2, False). If the
            ' field is absent, the plain Preview is used.
            If form("isExcelExport") IsNot Nothing Then
                Dim excelSetting As String() = form("isExcelExport").ToString().Split(","c)
                If (excelSetting(0) = 1) Then
                    Return Preview(True, CInt(excelSetting(0)), True)
                ElseIf (excelSetting(0) = 2) Then
                    Return Preview(True, CInt(excelSetting(0)), False)
                End If
            Else
                'display the report
                Return Preview()
            End If

        End Function

        ''' <summary>
        ''' Shows the header editor for a division id, using a new record when none is saved. If an
        ''' error occurs, the editor gets an empty header, with validation errors processed or the
        ''' exception message placed in ErrorSummary.
        ''' </summary>
        Function ModifyHeader(id As Integer) As ActionResult
            Try
                Dim header As FENVARIO9516DReportHeader = HeaderRepository.Find(id)

                If IsNothing(header) Then
                    header = HeaderRepository.[New](id)
                End If

                Return View("Header", header)
            Catch ex As ModelValidation.ModelValidationException
                ProcessValidationErrors(ex, HeaderRepository)
                Return View("Header", New FENVARIO9516DReportHeader())
            Catch ex As Exception
                ViewData("ErrorSummary") = ex.Message
                Return View("Header", New FENVARIO9516DReportHeader())
            End Try

        End Function

        ''' <summary>
        ''' The Long id is narrowed with CInt inside the Try. An id outside the Integer range
        ''' therefore throws there, and the general handler shows the message in ErrorSummary.
        ''' </summary>
        Function SaveHeader(id As Long, formData As FormCollection) As ActionResult
            Dim headerRecord As FENVARIO9516DReportHeader
            Dim createFlag As Boolean = False

            Dim cvs As New List(Of ModelValidation.ValidationBase)
            ' Replaces the report's client-side rule list with an empty one, so the criteria
            ' validations do not run on the header form.
            ViewData("ClientSideValidations") = cvs

            Try
                headerRecord = HeaderRepository.Find(CInt(id))

                If IsNothing(headerRecord) Then
                    headerRecord = HeaderRepository.[New](CInt(id))
                    ' Remembers that the record is new, so the save below calls Create instead of
                    ' Update.
                    createFlag = True
                End If
            Catch ex As ModelValidation.ModelValidationException
                ProcessValidationErrors(ex, HeaderRepository)
                Return View("Header", New FENVARIO9516DReportHeader())

            Catch ex As Exception
                ViewData("ErrorSummary") = ex.Message
                Return View("Header", New FENVARIO9516DReportHeader())
            End Try

            ' If form binding fails, a summary error is added and the record is shown again with
            ' the binding errors.
            If (UpdateHeaderInformation(formData, headerRecord)) Then
                Try

                    If createFlag = True Then
                        HeaderRepository.Create(headerRecord)
                    Else
                        HeaderRepository.Update(headerRecord)
                    End If

                    Return View("Header", headerRecord)
                Catch ex As ModelValidation.ModelValidationException
                    ProcessValidationErrors(ex, HeaderRepository)
                    Return View("Header", headerRecord)
                Catch ex As Exception
                    ViewData("ErrorSummary") = ex.Message
                    Return View("Header", headerRecord)
                End Try
            Else
                ModelState.AddModelError("message", "There was an error updating the header information.  Please review the errors below.")

                Return View("Header", headerRecord)
            End If

        End Function

#End Region

#Region " Private Methods "

        ''' <summary>
        ''' TryUpdateModel copies only the five named header fields from the form into the record.
        ''' Any other properties, such as the record's key, keep their loaded values. It returns
        ''' False when binding or model validation fails.
        ''' </summary>
        Private Function UpdateHeaderInformation(formData As FormCollection, ByRef headerRecord As FENVARIO9516DReportHeader) As Boolean
            Return TryUpdateModel(Of FENVARIO9516DReportHeader)(headerRecord, New String() {"AgencyName", "County", "VendorCode", "FENVARIOAnalyst", "ContractNumber"}, formData.ToValueProvider())
        End Function

#End Region

    End Class
End Namespace
