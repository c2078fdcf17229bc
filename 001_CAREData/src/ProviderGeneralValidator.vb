' Validates a provider's general fields: a required RMR selection; service, subsidy and direct
' deposit date pairs with an order check; contract and denial dates; numeric and integer fields;
' and APID uniqueness. Validate runs every rule against the record and returns false if any fails.
' The APID rule reads a system option and queries the repository on every call, so it is the one
' rule here that goes to the database.
Imports CAREData.ModelValidation.Validations

Public Class ProviderGeneralValidator

  Inherits ModelValidation.ValidatorBase
  Implements ModelValidation.ICustomEntityValidator(Of Provider)

  Private repository As ProviderRepository
  Private recordToValidate As Provider

  Public Sub New(ByRef repository As ProviderRepository)

    IsValid = True

    Validations = New List(Of ModelValidation.ValidationBase)

    Me.repository = repository

    ' Checks that an item was selected from the list, not merely that the field has a value.
    Validations.Add(New ValidateNotEmptyListItem("RMRDescriptionID", "You must select a RMR."))

    Validations.Add(New ValidateDate("ServiceStartDate", "You must enter a valid date."))
    Validations.Add(New ValidateDate("ServiceStopDate", "You must enter a valid date."))
    ' This runs in addition to the two date format rules for the same pair. The message requires
    ' stop on or after start, so a stop date equal to the start date passes.
    Validations.Add(New ValidateDateRange("ServiceStartDate", "ServiceStopDate", " Service stop date must be on or after service start date."))

    Validations.Add(New ValidateDate("SubsidyStartDate", "You must enter a valid date."))
    Validations.Add(New ValidateDate("SubsidyStopDate", "You must enter a valid date."))
    Validations.Add(New ValidateDateRange("SubsidyStartDate", "SubsidyStopDate", " Subsidy stop date must be on or after subsidy start date."))

    Validations.Add(New ValidateDate("ContractDate", "You must enter a valid date."))
    Validations.Add(New ValidateDate("DenialDate", "You must enter a valid date."))
    Validations.Add(New ValidateNumeric("MaximumEnrollment", "Maximum enrollment must be a numeric value."))
    Validations.Add(New ValidateNumeric("TermNotices", "Term notice must be a numeric value."))

    Validations.Add(New ValidateDate("DirectDepositStartDate", "You must enter a valid date."))
    Validations.Add(New ValidateDate("DirectDepositStopDate", "You must enter a valid date."))
    Validations.Add(New ValidateDateRange("DirectDepositStartDate", "DirectDepositStopDate", "Direct deposit stop date must be on or after direct deposit start date."))

    Validations.Add(New ValidateInteger("DataTransferID", "Data transfer ID must be a number."))

    Validations.Add(New ValidateInteger("VacationsAllowed", "Vacations allowed must be a number."))

    ' The empty message is intentional: CheckAPID writes Message itself when it finds a duplicate.
    Validations.Add(New ValidateDuplicateProviderAPID("APID", "", Me.repository))

  End Sub

  Public Function Validate(ByRef recordToValidate As Provider) As Boolean Implements ModelValidation.ICustomEntityValidator(Of Provider).Validate
    ' Reset per call so that one instance can validate several records in turn.
    IsValid = True

    Me.recordToValidate = recordToValidate

    For Each v In Validations
      If Not CType(v, ModelValidation.ValidationBase).Validate(Me.recordToValidate) Then
        IsValid = False
      End If
    Next

    Return IsValid

  End Function

  ''' <summary>
  ''' A server-scope rule that rejects an APID already used by another provider, unless the system
  ''' allows duplicates.
  ''' </summary>
  Public Class ValidateDuplicateProviderAPID
    Inherits ModelValidation.ValidationBase

    Private providerRepository As ProviderRepository

    Public Sub New(_field As String, _errorMessage As String, ByRef providerRepository As ProviderRepository)
      MyBase.New(_field, _errorMessage, ModelValidation.ValidationScope.Server)

      Me.providerRepository = providerRepository

    End Sub


    Public Overrides Function Validate(ByRef Optional dataObject As Object = Nothing) As Boolean

      ' Storing the result in IsValid keeps the rule's own state in step with the value it
      ' returns.
      IsValid = CheckAPID(dataObject)
      Return IsValid

    End Function

    Public Function CheckAPID(ByRef provider As Provider) As Boolean
      Dim results As Boolean = True
      'this from csv import
      'not allow add duplicate APID if option AllowAPIDDuplicate is set false
      'not allow edit duplicate APID if option AllowAPIDDuplicate is set false
      Dim db As New DatabaseUtilities(providerRepository.Entities.Connection)

      ' The option is read on every call, so changing it takes effect without rebuilding the
      ' validator.
      If db.GetSystemOption("AllowAPIDDuplicate") = False Then
        Dim duplicates As List(Of Provider) = Me.providerRepository.FindByAPID(provider.APID, provider.ID)

        ' Only the first match is reported, even when several providers share the APID.
        If duplicates.Count > 0 Then
          ' For example, a match with ID 42 named Sunrise yields the token
          ' (link)[provider:42:Sunrise] at the end of the text.
          Message = String.Format("Another provider was found with the same APID: (link)[provider:{0}:{1}]", duplicates(0).ID, duplicates(0).Name)
          results = False
        End If

      End If

      Return results

    End Function

  End Class

End Class
