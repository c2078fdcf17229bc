' Manages the reasons for no care, with lookups and a name-sorted list that both require view
' rights. Add and edit rules come from NoCareReasonValidator, which is set as PrimaryValidator.
' Its only check is that Name is not empty.
Imports CAREData.ModelValidation
Imports CAREData.ModelValidation.Validations

Public Class NoCareReasonRepository
    Inherits EntityListRepository(Of NoCareReason)

    Public NoCareReasonValidator As NoCareReasonValidator

    ''' <summary>
    ''' Sets the permission messages and the validator, and calls Initialize after every field is
    ''' assigned.
    ''' </summary>
    Public Sub New(ByRef EntityData As CAREEntities, Username As String)
        MyBase.New(EntityData, Username)
        CAREDataRepository = New CAREDataRepository(EntityData, Username)
        ObjectName = "SetupNoCareReasonForm"
        CannotAddMessage = "You do not have permission to add a new entry."
        CannotDeleteMessage = "You do not have permission to delete entries."
        CannotEditMessage = "You do not have permission to edit entries."
        CannotViewMessage = "You do not have permission to view entries."
        NoCareReasonValidator = New NoCareReasonValidator(Me)
        PrimaryValidator = NoCareReasonValidator
        EntityGroup = "NoCareReasons"
        Initialize()
    End Sub

        ''' <summary>
        ''' Returns Nothing when no reason has this ID; a user without view rights gets a
        ''' ModelValidationException instead.
        ''' </summary>
        Public Overrides Function Find(id As Integer) As NoCareReason
            If SecurityValidations.HasViewRights(CannotViewMessage) Then
                Return (From i In Entities.NoCareReasons
                        Where i.ID = id).FirstOrDefault
            Else
                Throw New ModelValidationException(SecurityValidations.ErrorSummary)
            End If
        End Function

        ''' <summary>
        ''' The id argument is ignored; every reason is returned, sorted by name.
        ''' </summary>
        Public Overrides Function List(Optional id As Integer = 0) As List(Of NoCareReason)
            If SecurityValidations.HasViewRights(CannotViewMessage) Then
                Return (From n In Entities.NoCareReasons
                        Order By n.Name).ToList
            Else
                Throw New ModelValidationException(SecurityValidations.ErrorSummary)
            End If
        End Function


End Class

Public Class NoCareReasonValidator
    Inherits ValidatorBase
    Implements ICustomEntityValidator(Of NoCareReason)

    Private repository As NoCareReasonRepository
    Private entityRecord As NoCareReason

    Public Sub New(ByRef repository As NoCareReasonRepository)
        IsValid = True
        Validations = New List(Of ValidationBase)
        Me.repository = repository
        Validations.Add(New ValidateNotEmpty("Name", "You must enter a name."))
    End Sub

    ''' <summary>
    ''' IsValid is reset on each call, and all rules run even after a failure, so the result
    ''' reflects this record alone.
    ''' </summary>
    Public Function Validate(ByRef recordToValidate As NoCareReason) As Boolean Implements ICustomEntityValidator(Of NoCareReason).Validate
        IsValid = True
        entityRecord = recordToValidate
        For Each validation In Validations
            If Not validation.Validate(entityRecord) Then
                IsValid = False
            End If
        Next
        Return IsValid
    End Function
End Class
