''' <summary>
''' Manages division food-program application report headers under the object rights for
''' "FoodProgramApplicationReport", and adds a field-level check on top of the rights check. The
''' constructor builds the security, custom-property and header validators and registers all three.
''' Create and Update first require the add or edit right, then run the header validator, and only
''' then save and re-read through Find. The companion FoodProgramApplicationHeaderValidator checks
''' the record's PhoneNumber and reports pass or fail as a single Boolean.
''' </summary>
Public Class FoodProgramApplicationReportHeaderRepository
    Inherits SecureRecordRepository(Of FoodProgramApplicationReportHeader)

    ''' <summary>
    ''' This is the same validator instance that is registered in Validators; Create and Update also
    ''' call it directly.
    ''' </summary>
    Private FoodProgramApplicationHeaderValidations As FoodProgramApplicationHeaderValidator

    Public Sub New(ByRef EntityData As CAREEntities, Username As String)
        MyBase.New(EntityData, Username)
        CAREDataRepository = New CAREDataRepository(EntityData, Username)
        ObjectName = "FoodProgramApplicationReport"
        CannotAddMessage = "You do not have permission to add report header information."
        CannotDeleteMessage = "You do not have permission to delete report header information."
        CannotEditMessage = "You do not have permission to edit report header information."
        CannotViewMessage = "You do not have permission to view report header information."
        Rights = SecurityRepository.FindObjectRights(ObjectName)
        SecurityValidations = New ModelValidation.SecurityValidator(CAREDataRepository, ObjectName, Rights, "")
        CustomPropertiesValidations = New ModelValidation.CustomPropertiesValidator(CAREDataRepository, ObjectName, "")
        ' Passing Me lets the validator keep a reference back to this repository.
        FoodProgramApplicationHeaderValidations = New FoodProgramApplicationHeaderValidator(Me)
        Validators.Add(SecurityValidations)
        Validators.Add(CustomPropertiesValidations)
        Validators.Add(FoodProgramApplicationHeaderValidations)

    End Sub

    Public Overrides Function Create([record] As FoodProgramApplicationReportHeader) As FoodProgramApplicationReportHeader
        If SecurityValidations.HasAddRights(CannotAddMessage, 0) Then
            ' Rights are checked before the fields, so a user without add rights gets the security
            ' summary even when the record is also invalid.
            If FoodProgramApplicationHeaderValidations.Validate([record]) Then
                Entities.FoodProgramApplicationReportHeaders.AddObject([record])
                SaveChanges()
                Return Find([record].DivisionID)
            Else
                ' This exception carries only this fixed text; which rule failed is not put into
                ' the message.
                Throw New ModelValidation.ModelValidationException("There was a problem trying to add the family.  Please review the errors below:")
            End If
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    Public Overrides Function Delete([record] As FoodProgramApplicationReportHeader) As Boolean
        If SecurityValidations.HasDeleteRights(CannotDeleteMessage, 0) Then
            ' The record must be attached to this context for DeleteObject, for example one loaded
            ' through Find.
            Entities.DeleteObject([record])
            SaveChanges()
            Return True
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If

    End Function

    Public Overrides Function Edit(id As Integer) As FoodProgramApplicationReportHeader
        If SecurityValidations.HasEditRights(CannotEditMessage, 0) Then
            Return Find(id)
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    Public Overrides Function [New]() As FoodProgramApplicationReportHeader
        If SecurityValidations.HasAddRights(CannotAddMessage, 0) Then
            Return New FoodProgramApplicationReportHeader
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    ''' <summary>
    ''' The header is returned unsaved with its DivisionID set. It is persisted only through Create,
    ''' which also runs the phone check.
    ''' </summary>
    Public Overloads Function [New](ByVal divisionID As Integer) As FoodProgramApplicationReportHeader
        If SecurityValidations.HasAddRights(CannotAddMessage, 0) Then
            Return New FoodProgramApplicationReportHeader() With {
              .DivisionID = divisionID
          }
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    Public Overrides Function Update([record] As FoodProgramApplicationReportHeader) As FoodProgramApplicationReportHeader
        If SecurityValidations.HasEditRights(CannotEditMessage, 0) Then
            If FoodProgramApplicationHeaderValidations.Validate([record]) Then
                ' There is no AddObject here: the record must already be tracked by the shared
                ' context so that SaveChanges picks up its edits.
                SaveChanges()
                Return Find([record].DivisionID)
            Else
                Throw New ModelValidation.ModelValidationException("There was a problem trying to add the family.  Please review the errors below:")
            End If
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    Public Overrides Function Find(id As Integer) As FoodProgramApplicationReportHeader
        If SecurityValidations.HasViewRights(CannotViewMessage, 0) Then
            ' Returns the first header with a matching DivisionID, or Nothing; a header created
            ' for division 7 is later found with Find(7).
            Return Entities.FoodProgramApplicationReportHeaders.Where(Function(c) c.DivisionID = id).FirstOrDefault
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

End Class

''' <summary>
''' Runs a list of per-property validations against a food-program application header and folds
''' their results into one pass or fail.
''' </summary>
Public Class FoodProgramApplicationHeaderValidator
    Inherits ModelValidation.ValidatorBase
    Implements ModelValidation.ICustomEntityValidator(Of FoodProgramApplicationReportHeader)

    Private repository As FoodProgramApplicationReportHeaderRepository
    ''' <summary>
    ''' Holds the record from the latest Validate call.
    ''' </summary>
    Private entityRecord As FoodProgramApplicationReportHeader

    Public Sub New(ByRef repository As FoodProgramApplicationReportHeaderRepository)

        MyBase.New()
        IsValid = True
        Validations = New List(Of ModelValidation.ValidationBase)
        Me.repository = repository

        ' The only rule built here requires PhoneNumber to pass the phone check; its message asks
        ' for a 10-digit number that starts with the area code.
        Validations.Add(New ModelValidation.Validations.ValidatePhone("PhoneNumber", "A valid phone number is required. Please enter a 10-digit phone number starting with area code."))
    End Sub

    Public Function Validate(ByRef eligibilityToValidate As FoodProgramApplicationReportHeader) As Boolean Implements ModelValidation.ICustomEntityValidator(Of FoodProgramApplicationReportHeader).Validate
        ' IsValid is reset on every call so a failure left from a previous record does not carry
        ' over.
        IsValid = True
        entityRecord = eligibilityToValidate
        For Each validation In Validations
            ' Every validation runs even after one fails, so all rules are evaluated in one pass
            ' instead of stopping at the first failure.
            If Not validation.Validate(entityRecord) Then
                IsValid = False
            End If
        Next
        Return IsValid
    End Function

End Class
