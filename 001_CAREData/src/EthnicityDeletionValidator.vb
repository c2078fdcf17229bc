' Blocks deleting an Ethnicity while any family or child still refers to it. The constructor adds
' one nested ValidateLinkedRecords check, tied to the owning EthnicityRepository. Validate runs
' that check on the given record and copies any failure text into Message. The nested check asks
' the repository for family and child references, and EthnicityRepository.Delete throws that
' message when the result is False.
Imports CAREData.ModelValidation

Public Class EthnicityDeletionValidator

    Inherits ValidatorBase
    Implements ICustomEntityValidator(Of Ethnicity)

    ''' <summary>
    ''' Holds the message of the last failing check. It is not cleared when Validate starts, so read
    ''' it only after Validate returns False.
    ''' </summary>
    Public Message As String = ""
    Private repository As EthnicityRepository
    Private recordToValidate As Ethnicity

    Sub New(ByRef repository As EthnicityRepository)
        IsValid = True
        Validations = New List(Of ValidationBase)
        Me.repository = repository

        Validations.Add(New ValidateLinkedRecords("EthnicityID", Me.repository))
    End Sub

    Public Function Validate(ByRef recordToValidate As Ethnicity) As Boolean Implements ICustomEntityValidator(Of Ethnicity).Validate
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

        Private repository As EthnicityRepository

        Sub New(_field As String, ByRef repository As EthnicityRepository)
            MyBase.New(_field, "", ValidationScope.Server)
            Me.repository = repository
        End Sub

        Public Overrides Function Validate(Optional ByRef dataObject As Object = Nothing) As Boolean

            ' Families are checked before children, so when both refer to the Ethnicity, the
            ' family message is the one reported.
            If CheckFamilyEthnicitys(dataObject) Then
                Message = "A family in the system is assigned this Ethnicity. The Ethnicity cannot be deleted."
                Return False
            End If

            If CheckChildEthnicitys(dataObject) Then
                Message = "A child in the system is assigned this Ethnicity. The Ethnicity cannot be deleted."
                Return False
            End If


            Return True

        End Function

        Function CheckFamilyEthnicitys(ByRef record As Ethnicity) As Boolean
            Return repository.HasFamilyWithEthnicity(record.ID)
        End Function

        Function CheckChildEthnicitys(ByRef record As Ethnicity) As Boolean
            Return repository.HasChildWithEthnicity(record.ID)
        End Function

    End Class

End Class
