''' <summary>
''' Designed to perform custom validaiton of Family Case Numbers.
''' </summary>
Public Class FamilyCaseNumberValidator
    Inherits CAREData.ModelValidation.ValidatorBase
    Implements ModelValidation.ICustomEntityValidator(Of FamilyCaseNumber)

    Private repository As FamilyCaseNumberRepository
    Private entityRecord As FamilyCaseNumber

    ''' <summary>
    ''' Registers the checks in a fixed order: stop date, then start date, then the overlap check,
    ''' which receives this repository so it can compare against the family's other case-number
    ''' entries.
    ''' </summary>
    Public Sub New(ByRef repository As FamilyCaseNumberRepository)
        MyBase.New()
        IsValid = True
        Validations = New List(Of ModelValidation.ValidationBase)
        Me.repository = repository
        Validations.Add(New ModelValidation.Validations.ValidateDate("StopDate", "The stop date entered is invalid."))
        Validations.Add(New ModelValidation.Validations.ValidateDate("StartDate", "The start date entered is invalid."))
        ' The overlap check gets an empty error message because its Validate method builds its own
        ' message from the entered dates.
        Validations.Add(New ValidateDateRangeOverlap("StartDate", "StopDate", "", Me.repository))
    End Sub

#Region "Business Logic Validator Subclasses"

    Public Class ValidateDateRangeOverlap
        Inherits ModelValidation.ValidationRangeBase

        Private repository As FamilyCaseNumberRepository

        Public Sub New(_field As String, _comparisonField As String, _errorMessage As String, ByRef repository As FamilyCaseNumberRepository)
            MyBase.New(_field, _comparisonField, _errorMessage, ModelValidation.ValidationScope.Server)
            Me.repository = repository
        End Sub

        Public Overrides Function Validate(Optional ByRef dataObject As Object = Nothing) As Boolean
            Dim startDate As String = GetValue(dataObject, Me.Field) ' gets start date from the FamilyCaseNumber entity  
            Dim stopDate As String = GetValue(dataObject, Me.ComparisonField) ' get stop date from the FamilyCaseNumber entity                        
            ' Blank start or stop values go to the repository as Nothing, and the record's ID and
            ' FamilyID go along with the range, so the repository decides whether an overlap
            ' exists.
            Dim overlapValue As Integer = Me.repository.DateRangeOverlap(CType(Utilities.DefaultIfEmpty(startDate, Nothing), String), CType(Utilities.DefaultIfEmpty(stopDate, Nothing), String), CType(dataObject.ID, Integer), CType(dataObject.FamilyID, Integer)) ' call date range overlap function

            'Running into a problem where an active case number is blank-blank. The DB will not save this record.
            If stopDate <> Nothing Then
                ' Removes the midnight time text that date-to-string conversion adds, so the error
                ' message shows only the date part.
                stopDate = stopDate.Replace("12:00:00 AM", "")
            End If
            If startDate <> "" Then
                startDate = startDate.Replace("12:00:00 AM", "")
            End If
            ' Only a result of exactly 1 fails the check; any other value from the repository
            ' passes.
            If overlapValue = 1 Then
                ' Blank dates are shown as "(blank start date)" or "(blank stop date)" so an
                ' open-ended range still reads clearly.
                Me.Message = "A case number entry is already in effect for the dates of  " + Utilities.DefaultIfEmpty(startDate, "(blank start date)") + " to " + Utilities.DefaultIfEmpty(stopDate, "(blank stop date)") + "." ' save error message
                Me.IsValid = False
            Else
                Me.IsValid = True
            End If
            Return Me.IsValid
        End Function

    End Class

#End Region

#Region "Entity Validators"

    Public Function Validate(ByRef recordToValidate As CAREData.FamilyCaseNumber) As Boolean _
        Implements CAREData.ModelValidation.ICustomEntityValidator(Of CAREData.FamilyCaseNumber).Validate

        Me.entityRecord = recordToValidate
        Me.IsValid = True

        ' Every validation runs even after one fails, so each sets its own result and message, and
        ' the record is invalid if any of them fails.
        For Each validation In Validations
            If Not validation.Validate(entityRecord) Then
                Me.IsValid = False
            End If
        Next

        Return Me.IsValid

    End Function

#End Region

End Class
