' Decides whether a rate type may be deleted by looking for family fee and provider payment
' entries, current or archived, that still reference it. Validate runs the single
' ValidateLinkedRecords entry and copies its Message when it fails, and RateTypeRepository.Delete
' throws that message. The nested check calls four repository lookups in a fixed order and stops
' at the first hit.
Imports CAREData.ModelValidation
Imports CAREData.ModelValidation.Validations

Public Class RateTypeDeletionValidator
    Inherits ValidatorBase
    Implements ICustomEntityValidator(Of RateType)

    Public Message As String
    Private repository As RateTypeRepository
    Private recordToValidate As RateType


    Public Sub New(ByRef repository As RateTypeRepository)
        MyBase.New()
        IsValid = True
        Message = ""
        Validations = New List(Of ValidationBase)


        Me.repository = repository

        Validations.Add(New ValidateLinkedRecords("RateTypeID", Me.repository))

    End Sub
    Public Function Validate(ByRef recordToValidate As RateType) As Boolean Implements ICustomEntityValidator(Of RateType).Validate
        ' Reset on each call so that a failure on an earlier record does not affect this result.
        IsValid = True
        Me.recordToValidate = recordToValidate


        ' Every entry runs, and each failure writes its text into Message, so a later failure
        ' overwrites an earlier one.
        For Each Validation In Validations
            If Not Validation.Validate(Me.recordToValidate) Then
                Message = Validation.Message
                IsValid = False
            End If
        Next
        Return IsValid
    End Function

    Public Class ValidateLinkedRecords
        Inherits ValidationBase

        Private repository As RateTypeRepository

        Public Sub New(_field As String, ByRef repository As RateTypeRepository)
            MyBase.New(_field, "", ModelValidation.ValidationScope.Server)
            Me.repository = repository
        End Sub
        ''' <summary>
        ''' The order is current fees, current payments, archived payments, then archived fees; a
        ''' rate type found in both current payments and archived fees reports the current-payment
        ''' message.
        ''' </summary>
        Public Overrides Function Validate(Optional ByRef dataObject As Object = Nothing) As Boolean

            If CheckFamFee(dataObject) Then
                Message = "This Rate Type has been assigned to on or more family fee entries. The Rate Type cannot be deleted."
                Return False
            End If
            If CheckPVPayment(dataObject) Then
                Message = "This Rate Type has been assigned to one or more provider payment entries. The Rate Type cannot be deleted."
                Return False
            End If
            If CheckArchievdPVPayment(dataObject) Then
                Message = "This Rate Type has been assigned to on or more archieved provider payment entries. The Rate Type cannot be deleted."
                Return False
            End If
            If CheckArchievedFamFee(dataObject) Then
                Message = "This Rate Type has been assigned to on or more archieved family fee entries. The Rate Type cannot be deleted."
                Return False
            End If
            Return True
        End Function
        ''' <summary>
        ''' Each check returns True when a linked entry exists, and the caller treats that as a
        ''' reason to refuse deletion.
        ''' </summary>
        Public Function CheckFamFee(ByRef record As RateType) As Boolean
            Return repository.HasFamFeeWithRateType(record.ID)
        End Function
        Public Function CheckPVPayment(ByRef record As RateType) As Boolean
            Return repository.HasPVPaymentWithRateType(record.ID)
        End Function
        Public Function CheckArchievdPVPayment(ByRef record As RateType) As Boolean
            Return repository.HasArchievedPVPaymentWithRateType(record.ID)
        End Function
        Public Function CheckArchievedFamFee(ByRef record As RateType) As Boolean
            Return repository.HasArchievedFamFeeWithRateType(record.ID)
        End Function
    End Class

End Class
