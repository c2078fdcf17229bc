Imports CAREData.ModelValidation
''' <summary>
''' Runs every registered validation against a program transfer and reports whether all of them
''' passed.
''' </summary>
Public Class ProgramTransferValidator
    Inherits ModelValidation.ValidatorBase
    Implements ICustomEntityValidator(Of ProgramTransfer)

#Region " Variables "

    Dim repository As ProgramTransferRepository
    Dim ProgramTransfer As ProgramTransfer

#End Region

#Region " Constructor/Destructor "

    ''' <summary>
    ''' Validations starts empty, so Validate returns True until the caller adds checks to the list.
    ''' </summary>
    Public Sub New(ByRef repository As ProgramTransferRepository)
        IsValid = True
        Validations = New List(Of ValidationBase)
        ' set the repository scope
        Me.repository = repository
    End Sub

#End Region

#Region " Methods "

    Public Function Validate(ByRef ProgramTransferToValidate As ProgramTransfer) As Boolean Implements ICustomEntityValidator(Of ProgramTransfer).Validate
        IsValid = True
        'Set the local variable
        ProgramTransfer = ProgramTransferToValidate
        ' execute validations
        For Each Validation In Validations
            ' Every validation runs even after one fails, so each can record its own result.
            If Not Validation.Validate(ProgramTransfer) Then IsValid = False
        Next
        'Return validation result
        Return IsValid

    End Function

#End Region

End Class
