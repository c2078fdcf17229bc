' Checks a Specialist against a list of rule objects; the one rule here validates Phone.
' SpecialistRepository reduces Phone to digits before calling it.
Imports CAREData.ModelValidation
Public Class SpecialistValidator
    Inherits ValidatorBase
    Implements ICustomEntityValidator(Of Specialist)

    Private repository As SpecialistRepository
    Private entityRecord As Specialist

    Public Sub New(ByRef repository As SpecialistRepository)
        IsValid = True
        Validations = New List(Of ValidationBase)
        Me.repository = repository
        Validations.Add(New Validations.ValidatePhone("Phone", "You must enter a valid phone number."))
    End Sub
#Region "Public Methods"
    ''' <summary>
    ''' IsValid is reset on each call. All rules run, so a failing rule doesn't stop later ones.
    ''' </summary>
    Public Overloads Function Validate(ByRef recordToValidate As Specialist) As Boolean Implements ICustomEntityValidator(Of Specialist).Validate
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
