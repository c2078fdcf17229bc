' Checks a vacation template before it is saved: a name is required, both dates must be valid, the
' stop date must not come before the start date, and the range must not overlap another vacation
' in the same school track template. The constructor registers the rules, and Validate runs them
' in that order without stopping at a failure. The overlap rule is the only one that queries
' stored data, through the repository passed in.
Imports CAREData.ModelValidation
Imports CAREData.ModelValidation.Validations

Public Class SchoolTrackVacationTemplateValidator
    Inherits ValidatorBase
    Implements ICustomEntityValidator(Of SchoolTrackVacationTemplate)

    Private repository As SchoolTrackVacationTemplateRepository
    Private entityRecord As SchoolTrackVacationTemplate


    Sub New(ByRef repository As SchoolTrackVacationTemplateRepository)
        IsValid = True
        Validations = New List(Of ValidationBase)
        Me.repository = repository

        'Add validations.
        Validations.Add(New ValidateNotEmpty("Name", "You must enter a name."))

        Validations.Add(New ValidateDate("StartDate", "The start date entered is invalid."))
        Validations.Add(New ValidateDate("StopDate", "The stop date entered is invalid."))
        Validations.Add(New ValidateDateRange("StartDate", "StopDate", "The stop date must be on or after the start date."))
        ' The empty message is replaced inside the rule when an overlap is found.
        Validations.Add(New ValidateDateRangeOverlap("StartDate", "StopDate", "", Me.repository))
    End Sub

    Public Function Validate(ByRef recordToValidate As SchoolTrackVacationTemplate) As Boolean Implements ICustomEntityValidator(Of SchoolTrackVacationTemplate).Validate
        IsValid = True

        ' Store the record to validate into an entity variable.
        entityRecord = recordToValidate

        ' Perform validation and check if it succeeded or failed.
        For Each validation In Validations

            If Not validation.Validate(entityRecord) Then
                IsValid = False
            End If

        Next

        Return IsValid

    End Function


    Public Class ValidateDateRangeOverlap
        Inherits ValidationRangeBase
        Private repository As SchoolTrackVacationTemplateRepository


        Sub New(_field As String, _comparisonField As String, _errorMessage As String, ByRef repository As SchoolTrackVacationTemplateRepository)
            MyBase.New(_field, _comparisonField, _errorMessage, CAREData.ModelValidation.ValidationScope.Server)
            Me.repository = repository
        End Sub

        Public Overrides Function Validate(Optional ByRef dataObject As Object = Nothing) As Boolean


            Dim fieldValue As String = GetValue(dataObject, Field)
            Dim comparisonValue As String = GetValue(dataObject, ComparisonField)

            ' The repository skips the record's own ID, so editing a saved template does not
            ' collide with itself, and it searches only within the same school track template.
            ' Bounds are inclusive: an existing 1–10 July vacation overlaps a new 10–15 July one,
            ' because 1 July is on or before 15 July and 10 July is on or after 10 July.
            Dim overlappingVacations As Boolean = repository.DateRangeOverlap(Utilities.DefaultIfEmpty(fieldValue, Nothing), Utilities.DefaultIfEmpty(comparisonValue, Nothing), dataObject.ID, dataObject.SchoolTrackTemplateID)

            If comparisonValue <> Nothing Then
                comparisonValue = comparisonValue.Replace("12:00:00 AM", "")
            End If

            If fieldValue <> "" Then
                fieldValue = fieldValue.Replace("12:00:00 AM", "")
            End If

            ' IsValid is set on both branches, so the rule's state reflects only the current
            ' record.
            If overlappingVacations Then
                Message = "The date range you have entered overlaps a previously entered vacation."
                IsValid = False
            Else
                IsValid = True
            End If

            Return IsValid

        End Function


    End Class



End Class
