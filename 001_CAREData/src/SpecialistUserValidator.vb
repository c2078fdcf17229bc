' Checks a SpecialistUser against a list of rule objects; the one rule here requires
' ExpirationNotice to be numeric. SpecialistUserRepository installs it as its primary validator.
Imports CAREData.ModelValidation
Public Class SpecialistUserValidator
    Inherits ValidatorBase
    Implements ICustomEntityValidator(Of SpecialistUser)

    Private repository As SpecialistUserRepository
    Private entityRecord As SpecialistUser

    Public Sub New(ByRef repository As SpecialistUserRepository)
        IsValid = True
        Validations = New List(Of ValidationBase)
        Me.repository = repository
        Validations.Add(New Validations.ValidateNumeric("ExpirationNotice", " The Expiration Notice must be a numeric value."))
    End Sub
#Region "Public Methods"
    ''' <summary>
    ''' IsValid is reset on each call. Every rule runs, so a failure is recorded even if an earlier
    ''' rule already failed.
    ''' </summary>
    Public Overloads Function Validate(ByRef recordToValidate As SpecialistUser) As Boolean Implements ICustomEntityValidator(Of SpecialistUser).Validate
        IsValid = True
        entityRecord = recordToValidate
        Dim Result As Boolean

        For Each Validation As ValidationBase In Validations
            Result = Validation.Validate(entityRecord)
            If Not (Result) Then
                IsValid = False
            End If
        Next

        Return IsValid
    End Function
#End Region

End Class
