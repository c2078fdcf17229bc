''' <summary>
''' Checks a FamilyDivisionHistoryItem by running each rule in the inherited Validations list
''' against it, and keeps the item in a field while the rules run. IsValid is reset to True on every
''' call, and all rules run even after one fails. The constructor adds no rules, so with its list
''' Validate returns True.
''' </summary>
Public Class FamilyDivisionHistoryValidator
    Inherits ModelValidation.ValidatorBase
    Implements ModelValidation.ICustomEntityValidator(Of FamilyDivisionHistoryItem)

    Private repository As FamilyDivisionHistoryRepository
    Private FamilyDivisionHistoryItem As FamilyDivisionHistoryItem

    Public Sub New(ByRef repository As FamilyDivisionHistoryRepository)

        Me.IsValid = True
        Me.Validations = New List(Of ModelValidation.ValidationBase)

        Me.repository = repository

    End Sub

    Public Function Validate(ByRef DivisionHistoryToValidate As FamilyDivisionHistoryItem) As Boolean Implements ModelValidation.ICustomEntityValidator(Of FamilyDivisionHistoryItem).Validate
        IsValid = True

        Me.FamilyDivisionHistoryItem = DivisionHistoryToValidate

        For Each validation In Me.Validations
            If Not validation.Validate(Me.FamilyDivisionHistoryItem) Then
                Me.IsValid = False
            End If
        Next

        Return Me.IsValid

    End Function

End Class
