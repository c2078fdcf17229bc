''' <summary>
''' Validates an AgeBracket with three checks run in order: a non-empty Name, MaxAge not below
''' MinAge, and no overlap with other stored brackets. The overlap check, ValidateAgeRangeOverlap,
''' calls the repository's AgeRangeOverlap, so it needs the repository passed to the constructor.
''' </summary>
Public Class AgeBracketValidator
    Inherits ModelValidation.ValidatorBase
    Implements ModelValidation.ICustomEntityValidator(Of AgeBracket)

    Sub New(ByRef repository As AgeBracketRepository)
        IsValid = True
        Validations = New List(Of ModelValidation.ValidationBase)
        Me.repository = repository
        Validations.Add(New ModelValidation.Validations.ValidateNotEmpty("Name", "You must enter a name."))
        Validations.Add(New ModelValidation.Validations.ValidateNumericRange("MinAge", "MaxAge", "The max child age must be greater than or equal to the min child age."))
        ' Its message is empty here and is set only when an overlap is found.
        Validations.Add(New ValidateAgeRangeOverlap("MinAge", "MaxAge", "", Me.repository))
    End Sub

    Private repository As AgeBracketRepository
    Private entityRecord As AgeBracket

    Public Function Validate(ByRef recordToValidate As AgeBracket) As Boolean Implements ModelValidation.ICustomEntityValidator(Of AgeBracket).Validate
        entityRecord = recordToValidate
        IsValid = True
        For Each Validation As ModelValidation.ValidationBase In Validations
            ' A failure does not stop the loop, so the overlap query still runs when Name or the
            ' range check has failed.
            If Not Validation.Validate(entityRecord) Then
                IsValid = False
            End If
        Next
        Return IsValid
    End Function

    Public Class ValidateAgeRangeOverlap
        Inherits ModelValidation.ValidationRangeBase

        Private repository As AgeBracketRepository

        Public Sub New(_field As String, _comparisonField As String, _errorMessage As String, ByRef repository As AgeBracketRepository)
            MyBase.New(_field, _comparisonField, _errorMessage, ModelValidation.ValidationScope.Server)
            Me.repository = repository
        End Sub

        Public Overrides Function Validate(Optional ByRef dataObject As Object = Nothing) As Boolean
            Dim MinAge As Decimal = CDec(GetValue(dataObject, Field))
            Dim MaxAge As Decimal = CDec(GetValue(dataObject, ComparisonField))
            ' MinAge and MaxAge are read through GetValue by field name, and the ID is read
            ' late-bound and passed so the record is not compared with itself.
            If repository.AgeRangeOverlap(MinAge, MaxAge, CInt(dataObject.ID)) Then
                Message = "There is an overlapping entry for this age range."
                IsValid = False
            Else
                IsValid = True
            End If
            Return IsValid
        End Function

    End Class


End Class
