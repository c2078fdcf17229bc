' Checks a SpecialNeed against a list of rule objects; the one rule here requires a non-empty
' Name. SpecialNeedRepository installs it as its primary validator.
Imports CAREData.ModelValidation
Public Class SpecialNeedValidator
    Inherits ValidatorBase
    Implements ICustomEntityValidator(Of SpecialNeed)

    Private repository As SpecialNeedRepository
    Private entityRecord As SpecialNeed

    Public Sub New(ByRef repository As SpecialNeedRepository)
        IsValid = True
        Validations = New List(Of ValidationBase)
        Me.repository = repository
        Validations.Add(New Validations.ValidateNotEmpty("Name", "You must enter a name."))
    End Sub
#Region "Public Methods"
    ''' <summary>
    ''' IsValid is reset on each call. All rules run, so each failure is recorded even after the
    ''' first.
    ''' </summary>
    Public Overloads Function Validate(ByRef recordToValidate As SpecialNeed) As Boolean Implements ICustomEntityValidator(Of SpecialNeed).Validate
        IsValid = True
        entityRecord = recordToValidate
        Dim Result As Boolean

        For Each Validation As ValidationBase In Validations
            Result = Validation.Validate(entityRecord)
            If Not (Result) Then
                IsValid = False
            End If
        Next

        Return IsValid
    End Function
#End Region

End Class
