' Two validators each check one Family against a short, fixed list of field rules.
' FamilyFeeValidator checks that PaymentPlanDate is a valid date. SocialWorkerValidator checks
' that ExpirationDate is a valid date and that Phone is a valid phone number. Each builds its rule
' list once in the constructor. Validate then runs every rule against the family it is given and
' returns False if any rule fails.
Imports CAREData.ModelValidation
Imports CAREData.ModelValidation.Validations

''' <summary>
''' This class contains validations for SectionA related to the Review tab.  Note that validations shared among multiple tabs should
''' go into the SharedValidations partial calss.
''' </summary>
''' <remarks></remarks>
Public Class FamilyFeeValidator
    Inherits ModelValidation.ValidatorBase
    Implements ModelValidation.ICustomEntityValidator(Of Family)

    Private repository As FamilyRepository

    Sub New(ByRef repository As FamilyRepository)
        MyBase.New()
        IsValid = True
        Validations = New List(Of ValidationBase)
        Me.repository = repository

        Validations.Add(New ValidateDate("PaymentPlanDate", "The Payment Plan Date entered is invalid."))

    End Sub

    Private Family As Family

    ''' <summary>
    ''' IsValid is reset first so that a failure from an earlier call does not carry over. The loop
    ''' never stops early, so every rule records its own result for this family.
    ''' </summary>
    Public Function Validate(ByRef familyToValidate As Family) As Boolean Implements ModelValidation.ICustomEntityValidator(Of Family).Validate
        IsValid = True
        Family = familyToValidate
        For Each validation In Validations
            If validation.Validate(Family) = False Then
                IsValid = False
            End If
        Next
        Return IsValid
    End Function

End Class

''' <summary>
''' Thorough checks of the various fields to meet with data checks/validations
''' </summary>
'''<remarks></remarks>
Public Class SocialWorkerValidator
    Inherits ModelValidation.ValidatorBase
    Implements ModelValidation.ICustomEntityValidator(Of Family)

    Private repository As FamilyRepository

    Sub New(ByRef repository As FamilyRepository)
        MyBase.New()
        IsValid = True
        Validations = New List(Of ValidationBase)
        Me.repository = repository

        Validations.Add(New ValidateDate("ExpirationDate", "You must enter a valid Expiration Date."))
        Validations.Add(New ValidatePhone("Phone", "You must enter a valid Phone Number."))

    End Sub

    Private Family As Family

    Public Function Validate(ByRef familyToValidate As Family) As Boolean Implements ModelValidation.ICustomEntityValidator(Of Family).Validate
        IsValid = True
        Family = familyToValidate
        For Each validation In Validations
            If validation.Validate(Family) = False Then
                IsValid = False
            End If
        Next
        Return IsValid
    End Function

End Class
