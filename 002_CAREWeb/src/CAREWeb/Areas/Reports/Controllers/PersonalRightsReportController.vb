' Serves the personal rights report and lets users edit the per-division header printed on it:
' agency name, address, city, zip and phone. OnActionExecuting builds a HeaderRepository for each
' request before any action runs. DisplayReport looks up the header for the chosen division and
' passes its fields to the report beside the stored procedure criteria. ModifyHeader and
' SaveHeader show and save the header through the "Header" view, creating a record when Find
' returns none and updating it otherwise.
Imports CAREData
Imports CAREData.ModelValidation
Imports CAREData.ModelValidation.Validations
Imports System.Web.Mvc
Imports System.Data.SqlClient

Namespace CAREWeb.Areas.Reports.Controllers
Public Class PersonalRightsReportController
    Inherits ReportController

    Private HeaderRepository As PersonalRightsReportHeaderRepository

    Protected Overrides Sub OnActionExecuting(filterContext As System.Web.Mvc.ActionExecutingContext)
        MyBase.OnActionExecuting(filterContext)
        ' The header repository shares CAREDataRepository's Entities and carries the signed-in
        ' user's name, so header reads and writes go through the same context as the report data.
        Me.HeaderRepository = New PersonalRightsReportHeaderRepository(Me.CAREDataRepository.Entities, Me.User.Identity.Name)

        Me.ObjectName = "PersonalRightsReport"

        Me.SetSecurityInformation()

        ' Setup client-side validation
        Me.Validator.Validations.Add(New ValidateNotEmptyListItem("DivisionID", "You must select a division."))
        Me.Validator.Validations.Add(New ValidateInteger("ChildID", "A valid child ID is required."))
        Me.Validator.Validations.Add(New ValidateInteger("FamilyID", "A valid family ID is required."))
        Me.Validator.Validations.Add(New ValidateInteger("ProviderID", "A valid provider ID is required."))
        Me.Validator.Validations.Add(New ValidateNotEmptyListItem("AgencyOwnedCenter", "You must select an agency owned center filter."))
        Me.Validator.Validations.Add(New ValidateDate("StartDate", "A valid start date is required."))
        Me.Validator.Validations.Add(New ValidateDate("StopDate", "A valid stop date is required."))
        Me.Validator.Validations.Add(New ValidateZipCode("Zip", "You must enter a 5 or 9 digit zipcode."))
        Me.Validator.Validations.Add(New ValidateDateRange("StartDate", "StopDate", "The stop date cannot occur earlier than the start date."))
        Me.Validator.Validations.Add(New ValidatePhone("PhoneNumber", "A valid phone number is required. Please enter a 10-digit phone number starting with area code."))
        ' These checks reach the view only as client-side rules. DisplayReport does not run them
        ' again on the server.
        Me.ViewData("ClientSideValidations") = Me.Validator.ClientSideValidations()
    End Sub

    Function Index() As ActionResult
        Try
            Me.CAREDataRepository.CheckSecurityRightsReport()
            Return View()
        Catch ex As ModelValidationException
            Me.ProcessValidationErrors(ex, Me.CAREDataRepository)
            Me.DisplayNotice(ex.Message)
            Return View("Error")
        End Try
    End Function

    Function DisplayReport(form As FormCollection) As ActionResult
        Dim parameters As New List(Of SqlParameter)

        ' Blank dates become DBNull, and blank division, provider, family and child IDs become 0.
        ' A blank AgencyOwnedCenter becomes 1.
        parameters.Add(New SqlParameter("@criScheduleDateFrom", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("StartDate"), SqlDbType.Date), DBNull.Value)))
        parameters.Add(New SqlParameter("@criScheduleDateTo", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("StopDate"), SqlDbType.Date), DBNull.Value)))
        parameters.Add(New SqlParameter("@criDivisionID", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("DivisionID"), SqlDbType.Int), 0)))
        parameters.Add(New SqlParameter("@criProviderID", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("ProviderID"), SqlDbType.Int), 0)))
        parameters.Add(New SqlParameter("@criFamilyID", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("FamilyID"), SqlDbType.Int), 0)))
        parameters.Add(New SqlParameter("@criChildID", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("ChildID"), SqlDbType.Int), 0)))
        parameters.Add(New SqlParameter("@criAgencyOwnedCenter", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("AgencyOwnedCenter"), SqlDbType.Int), 1)))
        Dim additionalParameters As New List(Of SqlParameter)

        Dim agencyName As String = ""
        Dim agencyAddress As String = ""
        Dim agencyCity As String = ""
        Dim agencyZip As String = ""
        Dim agencyPhoneNumber As String = ""

        ' CInt has no default here, so a blank or non-numeric DivisionID throws instead of
        ' becoming 0 as it does in the parameters above.
        Dim data As PersonalRightsReportHeader = Me.HeaderRepository.Find(CInt(form("DivisionID")))
        ' When a division has no saved header, every agency field is sent as an empty string.
        If Not data Is Nothing Then
            agencyName = data.AgencyName
            agencyAddress = data.Address
            agencyCity = data.City
            agencyZip = data.Zip
            agencyPhoneNumber = data.PhoneNumber
        End If

        ' The header fields go in AdditionalParameters, separate from the stored procedure
        ' criteria in Parameters.
        additionalParameters.Add(New SqlParameter("_AgencyName", agencyName))
        additionalParameters.Add(New SqlParameter("_AgencyAddress", agencyAddress))
        additionalParameters.Add(New SqlParameter("_AgencyCity", agencyCity))
        additionalParameters.Add(New SqlParameter("_AgencyZipCode", agencyZip))
        additionalParameters.Add(New SqlParameter("_AgencyPhoneNumber", agencyPhoneNumber))

        Me.Report = New PersonalRightsReport
        Me.CriteriaData = form
        Me.StoredProcedureName = "srptPersonalRights"
        Me.Parameters = parameters.ToArray
        Me.AdditionalParameters = additionalParameters.ToArray
        Me.FileName = "PersonalRightsReport"
        ' Only the first comma-separated isExcelExport value is used. "1" gives Excel with the
        ' overview, "2" gives Excel without it, and a missing field gives the normal preview.
        If form("isExcelExport") IsNot Nothing Then
            Dim s As String() = form("isExcelExport").ToString().Split(","c)
            Dim obj As String = s(0)
            If obj = 1 Then 'Excel w/ overview
                Return Preview(True, obj, True)
            ElseIf obj = 2 Then 'Excel w/o overview
                Return Preview(True, obj, False)
            End If
        Else
            Return Preview()
        End If
    End Function

    ''' <summary>
    ''' id is the division key passed to Find. A missing header is shown from HeaderRepository.New,
    ''' and nothing here calls Create. Any exception shows the error view with its message.
    ''' </summary>
    Function ModifyHeader(id As Integer) As ActionResult
        Try
            Dim header As PersonalRightsReportHeader = HeaderRepository.Find(id)

            If IsNothing(header) Then
                header = HeaderRepository.[New](id)
            End If

            Return View("Header", header)
        Catch ex As Exception
            Me.DisplayNotice(ex.Message)
            Return View("Error")
        End Try
    End Function

    ''' <summary>
    ''' id is a Long narrowed with CInt. A value outside Integer range throws, lands in the general
    ''' catch below, and shows an empty header with the message.
    ''' </summary>
    Function SaveHeader(id As Long, formData As FormCollection) As ActionResult
        Dim headerRecord As PersonalRightsReportHeader
        Dim createHeader As Boolean = False
        Dim validationList As New List(Of ModelValidation.ValidationBase)

        ' An empty validation list is given to the Header view, so no client-side rules are
        ' applied while editing.
        Me.ViewData("ClientSideValidations") = validationList

        Try
            headerRecord = HeaderRepository.Find(CInt(id))

            If IsNothing(headerRecord) Then
                headerRecord = HeaderRepository.[New](CInt(id))
                ' createHeader chooses Create over Update after binding, because a record from New
                ' does not yet exist in the store.
                createHeader = True
            End If
        Catch ex As ModelValidationException
            Me.ProcessValidationErrors(ex, Me.HeaderRepository)
            Return View("Header", New PersonalRightsReportHeader)
        Catch ex As Exception
            Me.ViewData("ErrorSummary") = ex.Message
            Return View("Header", New PersonalRightsReportHeader)
        End Try

        ' When binding fails, nothing is saved. The form comes back with a summary error and the
        ' record as far as it was bound.
        If Me.UpdateHeaderInformation(formData, headerRecord) Then
            Try
                If createHeader Then
                    Me.HeaderRepository.Create(headerRecord)
                Else
                    Me.HeaderRepository.Update(headerRecord)
                End If

                Me.DisplayNotice("Header was successfully updated.")

                Return View("Header", headerRecord)
            Catch ex As ModelValidationException
                ' Validation errors from Create or Update go into the model state, and the user's
                ' entered values stay on the form.
                Me.ProcessValidationErrors(ex, Me.HeaderRepository)
                Return View("Header", headerRecord)
            Catch ex As Exception
                Me.ViewData("ErrorSummary") = ex.Message
                Return View("Header", headerRecord)
            End Try
        Else
            Me.ModelState.AddModelError("message", "There was an error updating the header information.  Please review the errors below.")
        End If

        Return View("Header", headerRecord)
    End Function

    Private Function UpdateHeaderInformation(formData As FormCollection, ByRef headerRecord As PersonalRightsReportHeader) As Boolean
        ' Only these five properties are copied from the posted form. Any other posted field, such
        ' as a key, is ignored.
        Return MyBase.TryUpdateModel(headerRecord, New String() {"AgencyName", "Address", "City", "Zip", "PhoneNumber"}, formData.ToValueProvider())
    End Function
End Class
End Namespace
