' Blocks deletion of an IndustryType that is still used elsewhere. The single registered check,
' ValidateLinkedRecords, asks the repository whether any Employer, and then whether any
' FamilyEmployment, references the record's ID. Validate runs the checks and copies a failing
' check's Message into the public Message field. IndustryTypeRepository.Delete throws that text
' when the result is False.
Imports CAREData.ModelValidation

Public Class IndustryTypeDeletionValidator
    Inherits ValidatorBase
    Implements ICustomEntityValidator(Of IndustryType)
    Private repository As IndustryTypeRepository
    Private recordToValidate As IndustryType
    Public Message As String = ""

    Public Sub New(ByRef repository As IndustryTypeRepository)
        IsValid = True
        Validations = New List(Of ValidationBase)
        Me.repository = repository
        Validations.Add(New ValidateLinkedRecords("IndustryTypeID", repository))
    End Sub

    Public Function Validate(ByRef recordToValidate As IndustryType) As Boolean Implements ICustomEntityValidator(Of IndustryType).Validate
        ' Resetting IsValid keeps an earlier record's failure from affecting this one.
        IsValid = True
        Me.recordToValidate = recordToValidate

        For Each validation In Validations
            If Not validation.Validate(Me.recordToValidate) Then
                Message = validation.Message
                IsValid = False
            End If
        Next
        Return IsValid
    End Function

    Public Class ValidateLinkedRecords
        Inherits ValidationBase
        Private repository As IndustryTypeRepository
        Public Sub New(ByVal _field As String, ByRef repository As IndustryTypeRepository)
            MyBase.New(_field, "", ModelValidation.ValidationScope.Server)
            Me.repository = repository
        End Sub

        Public Overrides Function Validate(Optional ByRef dataObject As Object = Nothing) As Boolean

            ' Employers are checked before family employments, so a type linked to both reports
            ' only the Employer message, and the family employment query is not run.
            If CheckEmployerIndustryTypes(dataObject) Then
                Message = "This Industry Type is assigned to one or more Employer. The Industry Type cannot be deleted."
                Return False
            ElseIf CheckFamilyEmploymentIndustryTypes(dataObject) Then
                Message = "This Industry Type is assigned to one or more family employment. The Industry Type cannot be deleted."
                Return False
            Else
                ' True only when neither table has a row with this IndustryType's ID.
                Return True
            End If
        End Function

        Public Function CheckEmployerIndustryTypes(ByRef record As IndustryType) As Boolean
            Return repository.HasEmployerWithIndustryType(record.ID)
        End Function

        Public Function CheckFamilyEmploymentIndustryTypes(ByRef record As IndustryType) As Boolean
            Return repository.HasFamilyEmploymentWithIndustryType(record.ID)
        End Function
    End Class
End Class
