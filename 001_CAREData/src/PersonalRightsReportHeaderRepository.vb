''' <summary>
''' Manages division personal-rights report headers under the object rights for
''' "PersonalRightsReport". The constructor resolves those rights and registers the security,
''' custom-property and header validators. Every method checks the matching right through the
''' security validator first. Create and Update then run the header validator before saving and
''' re-reading by DivisionID through Find. PersonalRightsHeaderValidator applies a phone check to
''' PhoneNumber and returns one combined result.
''' </summary>
Public Class PersonalRightsReportHeaderRepository
    Inherits SecureRecordRepository(Of PersonalRightsReportHeader)

    Private PersonalRightsHeaderValidations As PersonalRightsHeaderValidator

    Public Sub New(ByRef EntityData As CAREEntities, Username As String)
        MyBase.New(EntityData, Username)
        CAREDataRepository = New CAREDataRepository(EntityData, Username)
        ObjectName = "PersonalRightsReport"
        CannotAddMessage = "You do not have permission to add report header information."
        CannotDeleteMessage = "You do not have permission to delete report header information."
        CannotEditMessage = "You do not have permission to edit report header information."
        CannotViewMessage = "You do not have permission to view report header information."
        ' ObjectName must already be set here, and the SecurityValidator built next depends on
        ' these Rights.
        Rights = SecurityRepository.FindObjectRights(ObjectName)
        SecurityValidations = New ModelValidation.SecurityValidator(CAREDataRepository, ObjectName, Rights, "")
        CustomPropertiesValidations = New ModelValidation.CustomPropertiesValidator(CAREDataRepository, ObjectName, "")
        ' This validator is kept in a field so Create and Update can call it directly, and it is
        ' also added to the shared Validators list.
        PersonalRightsHeaderValidations = New PersonalRightsHeaderValidator(Me)
        Validators.Add(SecurityValidations)
        Validators.Add(CustomPropertiesValidations)
        Validators.Add(PersonalRightsHeaderValidations)
    End Sub

    Public Overrides Function Create([record] As PersonalRightsReportHeader) As PersonalRightsReportHeader
        If SecurityValidations.HasAddRights(CannotAddMessage, 0) Then
            ' Field validation runs only after add rights pass; a phone failure throws the fixed
            ' message below, while a rights failure throws the security summary.
            If PersonalRightsHeaderValidations.Validate([record]) Then
                Entities.PersonalRightsReportHeaders.AddObject([record])
                SaveChanges()
                ' The re-read goes through Find, so view rights are needed as well; without them
                ' an exception follows a save that has already completed.
                Return Find([record].DivisionID)
            Else
                Throw New ModelValidation.ModelValidationException("There was a problem trying to add the family.  Please review the errors below:")
            End If
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    Public Overrides Function Delete([record] As PersonalRightsReportHeader) As Boolean
        If SecurityValidations.HasDeleteRights(CannotDeleteMessage, 0) Then
            ' DeleteObject expects an entity attached to this context. The change is written by
            ' the SaveChanges that follows.
            Entities.DeleteObject([record])
            SaveChanges()
            Return True
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    Public Overrides Function Edit(id As Integer) As PersonalRightsReportHeader
        If SecurityValidations.HasEditRights(CannotAddMessage, 0) Then
            Return Find(id)
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    Public Overrides Function [New]() As PersonalRightsReportHeader
        If SecurityValidations.HasAddRights(CannotAddMessage, 0) Then
            Return New PersonalRightsReportHeader
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    Public Overloads Function [New](ByVal divisionID As Integer) As PersonalRightsReportHeader
        If SecurityValidations.HasAddRights(CannotAddMessage, 0) Then
            ' The header is returned unsaved with its DivisionID set, for example New(5) yields a
            ' header for division 5.
            Return New PersonalRightsReportHeader() With {
              .DivisionID = divisionID
          }
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    Public Overrides Function Update([record] As PersonalRightsReportHeader) As PersonalRightsReportHeader
        If SecurityValidations.HasEditRights(CannotEditMessage, 0) Then
            If PersonalRightsHeaderValidations.Validate([record]) Then
                ' Only changes already tracked by the shared context are saved. The record is
                ' neither attached nor copied here; only its DivisionID is used for the re-read.
                SaveChanges()
                Return Find([record].DivisionID)
            Else
                Throw New ModelValidation.ModelValidationException("There was a problem trying to add the family.  Please review the errors below:")
            End If
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    Public Overrides Function Find(id As Integer) As PersonalRightsReportHeader
        If SecurityValidations.HasViewRights(CannotViewMessage, 0) Then
            ' FirstOrDefault yields Nothing when no header has this DivisionID, so callers must
            ' handle a missing header.
            Return Entities.PersonalRightsReportHeaders.Where(Function(c) c.DivisionID = id).FirstOrDefault
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

End Class

''' <summary>
''' Applies a list of property validations to a personal-rights header and reports whether all of
''' them passed.
''' </summary>
Public Class PersonalRightsHeaderValidator
    Inherits ModelValidation.ValidatorBase
    Implements ModelValidation.ICustomEntityValidator(Of PersonalRightsReportHeader)

    Private repository As PersonalRightsReportHeaderRepository
    ''' <summary>
    ''' Holds the record from the most recent Validate call.
    ''' </summary>
    Private entityRecord As PersonalRightsReportHeader

    Public Sub New(ByRef repository As PersonalRightsReportHeaderRepository)

        MyBase.New()
        IsValid = True
        Validations = New List(Of ModelValidation.ValidationBase)
        Me.repository = repository

        ' PhoneNumber is checked with the phone validation, which expects 10 digits that begin
        ' with the area code.
        Validations.Add(New ModelValidation.Validations.ValidatePhone("PhoneNumber", "A valid phone number is required. Please enter a 10-digit phone number starting with area code."))
    End Sub

    Public Function Validate(ByRef eligibilityToValidate As PersonalRightsReportHeader) As Boolean Implements ModelValidation.ICustomEntityValidator(Of PersonalRightsReportHeader).Validate
        entityRecord = eligibilityToValidate
        ' IsValid is reset on each call, so one failed record does not mark later ones as invalid.
        IsValid = True
        For Each validation In Validations
            ' The loop does not stop at the first failure, so every rule is evaluated.
            If Not validation.Validate(entityRecord) Then
                IsValid = False
            End If
        Next
        Return IsValid
    End Function

End Class
