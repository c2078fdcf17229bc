' Runs each check in its Validations list against a school track and returns True only when none
' fail, evaluating every check rather than stopping at the first failure. The constructor leaves
' the list empty, so with no checks added Validate returns True.
Imports CAREData.ModelValidation

Public Class SchoolTrackValidator
    Inherits ValidatorBase
    Implements ModelValidation.ICustomEntityValidator(Of SchoolTrack)

    Private repository As SchoolTrackRepository
    Private entityRecord As SchoolTrack

#Region "Setup"
    Public Sub New(ByRef repository As SchoolTrackRepository)
        IsValid = True
        Validations = New List(Of ValidationBase)
        Me.repository = repository
    End Sub
#End Region
    Public Function Validate(ByRef recordToValidate As SchoolTrack) As Boolean Implements ModelValidation.ICustomEntityValidator(Of SchoolTrack).Validate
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
