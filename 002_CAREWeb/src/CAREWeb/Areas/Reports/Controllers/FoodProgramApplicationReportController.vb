' Runs the food program application report and manages the per-division header that is printed on
' it. OnActionExecuting runs before every action: it builds the header repository for the
' signed-in user and registers the validation rules. DisplayReport turns the posted criteria into
' stored-procedure parameters and looks up the header by the selected DivisionID. ModifyHeader and
' SaveHeader read and write that same record by id, so the id a header is saved under must be the
' division ID for the report to find it.
Imports System.Web.Mvc
Imports CAREData
Imports System.Web
Imports System.Data.SqlClient
Imports CAREData.ModelValidation
Imports CAREData.ModelValidation.Validations
Namespace CAREWeb.Areas.Reports.Controllers
    Public Class FoodProgramApplicationReportController
        Inherits ReportController

#Region " Repository Fields "

        ''' <summary>
        ''' Rebuilt on every request in OnActionExecuting, so it is only set for the current action
        ''' and carries the current user's name.
        ''' </summary>
        Private HeaderRepository As FoodProgramApplicationReportHeaderRepository

#End Region

#Region " Actions Overrides "

        Protected Overrides Sub OnActionExecuting(ByVal filterContext As ActionExecutingContext)
            ' The base call goes first so that base-class setup is in place before this controller
            ' adds its repository, object name and validations.
            MyBase.OnActionExecuting(filterContext)

            ' The repository is given the shared entity context and the user name, so header reads
            ' and writes go through the same context as the rest of the request.
            HeaderRepository = New FoodProgramApplicationReportHeaderRepository(CAREDataRepository.Entities, User.Identity.Name)

            ObjectName = "FoodProgramApplicationReport"

            ' This runs after ObjectName is set because the security information is gathered for
            ' this report's name.
            SetSecurityInformation()

            ' validation checks go here
            Validator.Validations.Add(New ValidateNotEmptyListItem("DivisionID", "You must select a division."))

            ' ChildID, FamilyID and ProviderID are optional filters. Each is only checked for
            ' integer form, and DisplayReport sends 0 when one is left blank.
            Validator.Validations.Add(New ValidateInteger("ChildID", "A valid child ID is required."))
            Validator.Validations.Add(New ValidateInteger("FamilyID", "A valid family ID is required."))
            Validator.Validations.Add(New ValidateInteger("ProviderID", "A valid provider ID is required."))

            ' EffectiveDate has two rules: one for date format and one that requires a value.
            Validator.Validations.Add(New ValidateDate("EffectiveDate", "A valid effective date is required."))
            Validator.Validations.Add(New ValidateNotEmpty("EffectiveDate", "You must enter an effective date."))

            Validator.Validations.Add(New ValidateZipCode("ZipCode", "You must enter a 5 or 9 digit zipcode."))
            Validator.Validations.Add(New ValidatePhone("PhoneNumber", "A valid phone number is required. Please enter a 10-digit phone number starting with area code."))

            ' This must come after every Validations.Add call, because it exports the client-side
            ' form of the rules registered so far.
            ViewData("ClientSideValidations") = Validator.ClientSideValidations()

        End Sub

#End Region

#Region " Report Option Views "

        Function Index() As ActionResult

            Try
                ' If the user lacks report rights, a ModelValidationException is expected here;
                ' the catch below turns its message into a notice on the error view.
                CAREDataRepository.CheckSecurityRightsReport()

                ViewData("ReportName") = ObjectName
                ViewData("ReportDisplayName") = "Food Program Application"
                ' The value "Report" reaches DisplayReport as form("CalledForm") and is passed on
                ' as the _CalledForm header parameter.
                ViewData("CalledForm") = "Report"

                Return View()
            Catch vex As ModelValidation.ModelValidationException

                Dim exViewData As ModelValidation.ModelValidationException = vex

                ProcessValidationErrors(exViewData, CAREDataRepository)

                Dim strNotice = exViewData.Message

                DisplayNotice(strNotice)
                Return View("Error")
            End Try

        End Function

#End Region

#Region " Displays "

        <HandleError(View:="Error_AjaxErrorPartial")>
        <ValidateInput(False)>
        Function DisplayReport(ByVal form As FormCollection) As ActionResult

            Dim Params As New List(Of SqlParameter)
            ' A blank effective date becomes DBNull. The integer filters below fall back to 0
            ' instead, so the procedure gets 0 rather than null for an unset ID.
            Params.Add(New SqlParameter("@criEffectiveDate", DefaultIfEmpty(FixDataType(form("EffectiveDate"), SqlDbType.Date), DBNull.Value)))
            Params.Add(New SqlParameter("@criDivisionID", DefaultIfEmpty(FixDataType(form("DivisionID"), SqlDbType.Int), 0)))
            Params.Add(New SqlParameter("@criChildID", DefaultIfEmpty(FixDataType(form("ChildID"), SqlDbType.Int), 0)))
            Params.Add(New SqlParameter("@criFamilyID", DefaultIfEmpty(FixDataType(form("FamilyID"), SqlDbType.Int), 0)))
            Params.Add(New SqlParameter("@criProviderID", DefaultIfEmpty(FixDataType(form("ProviderID"), SqlDbType.Int), 0)))
            Params.Add(New SqlParameter("@criClassroomID", DefaultIfEmpty(FixDataType(form("ClassroomID"), SqlDbType.Int), 0)))
            Params.Add(New SqlParameter("@criExcludeNoIncomeFamilies", GetCheckboxValue(form("ExcludeNoIncomeFamilies"))))

            Dim HeaderParams As New List(Of SqlParameter)

            Dim CenterName As String = ""
            Dim Address As String = ""
            Dim City As String = ""
            Dim ZipCode As String = ""
            Dim PhoneNumber As String = ""

            ' The header is looked up by the raw DivisionID string. If no header exists for that
            ' division, all five header values stay as empty strings.
            Dim lclHeaderRecord As FoodProgramApplicationReportHeader = HeaderRepository.Find(form("DivisionID"))

            If lclHeaderRecord IsNot Nothing Then
                CenterName = lclHeaderRecord.CenterName
                Address = lclHeaderRecord.Address
                City = lclHeaderRecord.City
                ZipCode = lclHeaderRecord.ZipCode
                PhoneNumber = lclHeaderRecord.PhoneNumber
            End If

            ' These names have no "@" prefix and are not added to Params, so they go in
            ' AdditionalParameters separately from the procedure's criteria.
            HeaderParams.Add(New SqlParameter("_CenterName", CenterName))
            HeaderParams.Add(New SqlParameter("_Address", Address))
            HeaderParams.Add(New SqlParameter("_City", City))
            HeaderParams.Add(New SqlParameter("_ZipCode", ZipCode))
            HeaderParams.Add(New SqlParameter("_PhoneNumber", PhoneNumber))
            HeaderParams.Add(New SqlParameter("_CalledForm", form("CalledForm")))

            Report = New FoodProgramApplicationReport_1

            StoredProcedureName = "srptFoodProgramApplication"

            CriteriaData = form
            Parameters = Params.ToArray
            AdditionalParameters = HeaderParams.ToArray
            FileName = ObjectName

            If form("isExcelExport") IsNot Nothing Then

                ' Only the first comma-separated value is used. "1" and "2" both export, with the
                ' third Preview argument set to True and False. The comparison with an integer
                ' converts the text to a number.
                Dim reportvalues() As String = form("isExcelExport").ToString.Split(",")

                If reportvalues(0) = 1 Then

                    Return Preview(True, reportvalues(0), True)

                ElseIf reportvalues(0) = 2 Then

                    Return Preview(True, reportvalues(0), False)

                End If

            Else

                ' Without isExcelExport in the form, the report is shown with Preview's default
                ' arguments.
                Return Preview()

            End If

        End Function

#End Region

#Region "Headers"

        ''' <summary>
        ''' Opens the header editor for a division id. When no record exists, an unsaved record is
        ''' built from the id, so the form still opens with that key.
        ''' </summary>
        Function ModifyHeader(id As Integer) As ActionResult

            Dim lclHeaderRecord As FoodProgramApplicationReportHeader

            Try
                lclHeaderRecord = HeaderRepository.Find(id)

                If IsNothing(lclHeaderRecord) Then
                    lclHeaderRecord = HeaderRepository.[New](id)
                End If

                Return View("Header", lclHeaderRecord)
            Catch ex As Exception
                ViewData("ErrorSummary") = ex.Message
                ' On any failure, an empty header is shown with the exception message in
                ' ErrorSummary.
                Return View("Header", New FoodProgramApplicationReportHeader)
            End Try

        End Function


        ''' <summary>
        ''' Saves the header for id, creating the record if it does not exist yet. lclNewRecord
        ''' remembers which case applies, so the right repository call runs after the form values
        ''' are bound.
        ''' </summary>
        Function SaveHeader(ByVal id As Long, ByVal formData As FormCollection) As ActionResult

            Dim lclHeaderRecord As FoodProgramApplicationReportHeader
            Dim lclNewRecord As Boolean = False

            Try
                lclHeaderRecord = HeaderRepository.Find(id)

                If IsNothing(lclHeaderRecord) Then
                    lclHeaderRecord = HeaderRepository.[New](id)
                    lclNewRecord = True
                End If

            Catch vex As ModelValidation.ModelValidationException
                Dim exViewData As ModelValidation.ModelValidationException = vex
                ProcessValidationErrors(exViewData, HeaderRepository)
                ' If the lookup fails, a blank header is returned and nothing is saved.
                Return View("Header", New FoodProgramApplicationReportHeader)
            Catch ex As Exception
                ViewData("ErrorSummary") = ex.Message
                Return View("Header", New FoodProgramApplicationReportHeader)
            End Try

            ' Form values are bound only into the loaded or newly built record. A binding failure
            ' skips the save and shows the record again with a model error.
            If UpdateHeaderInformation(formData, lclHeaderRecord) Then
                Try
                    If lclNewRecord Then
                        HeaderRepository.Create(lclHeaderRecord)
                    Else
                        HeaderRepository.Update(lclHeaderRecord)
                    End If

                    DisplayNotice("Header was successfully updated.")
                    Return View("Header", lclHeaderRecord)
                Catch vex As ModelValidation.ModelValidationException
                    Dim exViewData As ModelValidation.ModelValidationException = vex
                    ProcessValidationErrors(exViewData, HeaderRepository)
                    Return View("Header", lclHeaderRecord)
                Catch ex As Exception
                    ViewData("ErrorSummary") = ex.Message
                    Return View("Header", lclHeaderRecord)
                End Try
            Else
                ' The record shown here has not been saved. It carries whatever values
                ' TryUpdateModel managed to bind.
                ModelState.AddModelError("message", "There was an error updating the header information.  Please review the errors below.")
                Return View("Header", lclHeaderRecord)
            End If

        End Function

        Private Function UpdateHeaderInformation(ByVal formData As FormCollection, ByRef headerRecord As FoodProgramApplicationReportHeader) As Boolean
            ' Only the five listed header fields are bound from the form, so other properties on
            ' the record, such as its key, cannot be changed by posted data. The result is True
            ' only when binding produced no model-state errors.
            Return TryUpdateModel(headerRecord, New String() {"CenterName", "Address", "City", "ZipCode", "PhoneNumber"}, formData.ToValueProvider)
        End Function

#End Region

    End Class
End Namespace
