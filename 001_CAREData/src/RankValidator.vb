' Checks a Rank record against the rule list built once in the constructor, running each rule in
' turn and returning True only when none fails.
Imports CAREData.ModelValidation

Public Class RankValidator
    Inherits ValidatorBase
    Implements ICustomEntityValidator(Of Rank)


    Private repository As RankRepository
    Private entityRecord As Rank

    Sub New(ByRef repository As RankRepository)
        MyBase.New()
        Me.IsValid = True
        Me.Validations = New List(Of ValidationBase)()
        Me.repository = repository

        ' Only FamilySize is checked, and it must be numeric.
        Me.Validations.Add(New ModelValidation.Validations.ValidateNumeric("FamilySize", "Family size must be a numeric value."))

    End Sub


    ''' <summary>
    ''' Every rule runs even after a failure.
    ''' </summary>
    Public Function Validate(ByRef recordToValidate As Rank) As Boolean Implements ICustomEntityValidator(Of Rank).Validate
        ' Reset first so that a failure from an earlier call does not carry into this result.
        IsValid = True

        Me.entityRecord = recordToValidate

        For Each validation In Me.Validations
            If Not validation.Validate(Me.entityRecord) Then
                Me.IsValid = False
            End If
        Next

        ' If the rule list were empty, this would stay True.
        Return Me.IsValid
    End Function


End Class
