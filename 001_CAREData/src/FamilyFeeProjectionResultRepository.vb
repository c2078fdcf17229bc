''' <summary>
''' Gives view-permission-checked read access to family fee projection results and pairs the
''' repository with its own validator. The constructor sets the permission messages, loads the
''' rights for "FamilyFeeEntryForm", builds the security and custom-property validators, and
''' registers them. It also installs a FamilyFeeProjectionValidator as the primary validator. Each
''' query first asks the security validator for view rights and throws a ModelValidationException
''' carrying its error summary when they are missing.
''' </summary>
Public Class FamilyFeeProjectionResultRepository
    Inherits EntityListRepository(Of FamilyFeeProjectionResult)

    Private FamilyRepository As FamilyRepository
    Public ContactValidators As FamilyFeeProjectionValidator

    Public Sub New(ByRef EntityData As CAREEntities, ByVal Username As String)
        MyBase.New(EntityData, Username)
        CAREDataRepository = New CAREDataRepository(EntityData, Username)
        ObjectName = "FamilyFeeEntryForm"
        CannotAddMessage = "You do not have permission to add a new family fee entry record."
        CannotDeleteMessage = "You do not have permission to delete family fee entry records."
        CannotEditMessage = "You do not have permission to edit family fee entry records."
        CannotViewMessage = "You do not have permission to view family fee entry records."

        ' Rights are loaded before the security validator is built, because that validator
        ' receives them.
        Rights = SecurityRepository.FindObjectRights(ObjectName)
        SecurityValidations = New ModelValidation.SecurityValidator(CAREDataRepository, ObjectName, Rights, "")
        CustomPropertiesValidations = New ModelValidation.CustomPropertiesValidator(CAREDataRepository, ObjectName, "")
        ContactValidators = New FamilyFeeProjectionValidator(Me)
        ' The same validator instance is reachable as ContactValidators and as PrimaryValidator,
        ' and it is not put in the Validators list.
        PrimaryValidator = ContactValidators

        Validators.Add(SecurityValidations)
        Validators.Add(CustomPropertiesValidations)
    End Sub

    Public Overrides Function List(Optional ByVal familyID As Integer = 0) As List(Of FamilyFeeProjectionResult)
        If SecurityValidations.HasViewRights(CannotViewMessage, 0) Then
            ' The family filter is a plain equality, so calling List without an argument returns
            ' only rows whose FamilyID is 0. ListByDateRange instead treats 0 as "no family
            ' filter".
            Return (From e In Entities.FamilyFeeProjectionResults Where e.FamilyID = familyID Select e).ToList()
        Else
            Throw New CAREData.ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    Public Function ListByDateRange(ByVal familyID As Integer?, ByVal startDate As Date?, ByVal stopDate As Date?) As List(Of FamilyFeeProjectionResult)
        If SecurityValidations.HasViewRights(CannotViewMessage, 0) Then
            ' Include eager-loads the listed navigation properties so callers can read them from
            ' the returned list.
            Dim results As IQueryable(Of FamilyFeeProjectionResult) = Entities.FamilyFeeProjectionResults.Include("Family").Include("Provider").Include("Child").Include("RateType").Include("CareTime").Include("Program")

            If Utilities.DefaultIfEmpty(familyID, 0) > 0 Then results = results.Where(Function(f) f.FamilyID = familyID)
            ' These two filters form an overlap test, and either bound may be omitted for an
            ' open-ended range. For a range of day 10 to day 20, a result running day 5 to day 12
            ' is kept, because 12 >= 10 and 5 <= 20.
            If startDate.HasValue Then results = results.Where(Function(ffe) ffe.StopDate >= startDate)
            If stopDate.HasValue Then results = results.Where(Function(ff) ff.StartDate <= stopDate)
            results = results.OrderBy(Function(s) s.StartDate).ThenBy(Function(sd) sd.StopDate)
            Return results.ToList()
        Else
            Throw New CAREData.ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    Public Overrides Function Find(ByVal id As Integer) As FamilyFeeProjectionResult
        If SecurityValidations.HasViewRights(CannotViewMessage, 0) Then
            ' An id of 0 yields a new, unsaved entity. An unknown non-zero id yields Nothing
            ' through FirstOrDefault.
            If id = 0 Then
                Return New FamilyFeeProjectionResult
            Else
                Return (From s In Entities.FamilyFeeProjectionResults Where s.ID = id).FirstOrDefault()
            End If
        Else
            Throw New CAREData.ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

End Class
Public Class FamilyFeeProjectionValidator
    Inherits ModelValidation.ValidatorBase
    Implements ModelValidation.ICustomEntityValidator(Of FamilyFeeProjectionResult)

    Private repository As FamilyFeeProjectionResultRepository
    Private FamilyFeeProjectionResult As FamilyFeeProjectionResult

    Public Sub New(ByRef repository As FamilyFeeProjectionResultRepository)
        MyBase.New()
        IsValid = True
        Validations = New List(Of ModelValidation.ValidationBase)
        Me.repository = repository
    End Sub

    Public Function Validate(ByRef contactToValidate As FamilyFeeProjectionResult) As Boolean Implements ModelValidation.ICustomEntityValidator(Of FamilyFeeProjectionResult).Validate
        ' IsValid is reset on each call. The loop keeps running after a failure instead of
        ' stopping at the first one. With no validations registered, the result is True.
        IsValid = True
        Me.FamilyFeeProjectionResult = contactToValidate
        For Each validation In Validations
            If Not validation.Validate(Me.FamilyFeeProjectionResult) Then IsValid = False
        Next
        Return IsValid
    End Function

End Class
