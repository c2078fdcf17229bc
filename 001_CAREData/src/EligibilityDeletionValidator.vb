' Stops an eligibility from being deleted while any family eligibility row still refers to it.
' EligibilityRepository.Delete creates this validator, passing itself, and throws Message when
' Validate returns False. The nested rule queries that repository through
' HasFamilyWithEligibility.
Imports CAREData.ModelValidation

Public Class EligibilityDeletionValidator
    Inherits ValidatorBase
    Implements ICustomEntityValidator(Of Eligibility)

    ''' <summary>
    ''' Set only when a rule fails and never reset, so it is meaningful only after Validate returns
    ''' False.
    ''' </summary>
    Public Message As String = ""
    Private repository As EligibilityRepository

    Private recordToValidate As Eligibility

    Public Sub New(ByRef repository As EligibilityRepository)
        Me.IsValid = True
        Me.Validations = New List(Of ValidationBase)
        Me.repository = repository

        Validations.Add(New ValidateLinkedRecords("EligibilityID", Me.repository))

    End Sub

    Public Function Validate(ByRef recordToValidate As Eligibility) As Boolean Implements ICustomEntityValidator(Of Eligibility).Validate
        IsValid = True
        Me.recordToValidate = recordToValidate
        With Me.recordToValidate

            For Each validation In Validations
                ' With the single rule registered in the constructor, Message takes that rule's
                ' refusal text.
                If Not validation.Validate(Me.recordToValidate) Then
                    Me.Message = validation.Message
                    Me.IsValid = False
                End If
            Next

        End With
        Return IsValid
    End Function


    Class ValidateLinkedRecords
        Inherits ValidationBase

        Private repository As EligibilityRepository

        Public Sub New(ByVal _field As String, ByRef repository As EligibilityRepository)
            MyBase.New(_field, "", ValidationScope.Server)
            Me.repository = repository
        End Sub

        Public Overrides Function Validate(Optional ByRef dataObject As Object = Nothing) As Boolean
            If CheckEligibilitys(dataObject) Then
                ' For example, eligibility ID 3 with two FamilyEligibilities rows makes the check
                ' true, so this text is set and deletion is refused.
                Message = "A family in the system is assigned this Eligibility. The Eligibility cannot be deleted."
                Return False
            Else
                Return True
            End If
        End Function

        ''' <summary>
        ''' dataObject arrives as Object and is converted to Eligibility on this call; a null record
        ''' fails on record.ID.
        ''' </summary>
        Public Function CheckEligibilitys(ByRef record As Eligibility) As Boolean
            Return repository.HasFamilyWithEligibility(record.ID)
        End Function

    End Class

End Class
