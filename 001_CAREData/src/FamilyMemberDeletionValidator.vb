' Blocks deleting a FamilyMember while an income record still refers to it. The constructor adds
' one nested ValidateLinkedRecords check, tied to the owning repository. Validate runs that check
' on the given record and copies its text into Message, which FamilyMemberRepository.Delete throws
' when the result is False.
Imports CAREData.ModelValidation

Public Class FamilyMemberDeletionValidator

    Inherits ValidatorBase
    Implements ICustomEntityValidator(Of FamilyMember)

    ''' <summary>
    ''' Not cleared at the start of Validate, so it is only meaningful after a False result.
    ''' </summary>
    Public Message As String = ""
    Private repository As FamilyMemberRepository
    Private recordToValidate As FamilyMember

    Sub New(ByRef repository As FamilyMemberRepository)
        IsValid = True
        Validations = New List(Of ValidationBase)
        Me.repository = repository

        Validations.Add(New ValidateLinkedRecords("FamilyMemberID", Me.repository))
    End Sub

    Public Function Validate(ByRef recordToValidate As FamilyMember) As Boolean Implements ICustomEntityValidator(Of FamilyMember).Validate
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

        Private repository As FamilyMemberRepository

        Sub New(_field As String, ByRef repository As FamilyMemberRepository)
            MyBase.New(_field, "", ValidationScope.Server)
            Me.repository = repository
        End Sub

        Public Overrides Function Validate(Optional ByRef dataObject As Object = Nothing) As Boolean

            ' The lookup goes through HasIncomeWithFamilyMember on the record's ID. For example, a
            ' member with ID 7 is refused if any FamilyIncome row has FamilyMemberID 7.
            If CheckFamilyMembers(dataObject) Then
                Message = "An income record in the system is assigned this family member. The family member cannot be deleted."
                Return False
            End If

            Return True

        End Function

        Function CheckFamilyMembers(ByRef record As FamilyMember) As Boolean
            Return repository.HasIncomeWithFamilyMember(record.ID)
        End Function

    End Class

End Class
