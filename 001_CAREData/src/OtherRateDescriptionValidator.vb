Imports CAREData.ModelValidation

''' <summary>
''' Applies its rule list to an other rate description. An empty Name fails validation.
''' </summary>
Public Class OtherRateDescriptionValidator
    Inherits ValidatorBase
    Implements ICustomEntityValidator(Of OtherRateDescription)


    Private repository As OtherRateDescriptionRepository
    Private entityRecord As OtherRateDescription


    Sub New(ByRef repository As OtherRateDescriptionRepository)
        MyBase.New()
        Me.IsValid = True
        Me.Validations = New List(Of ValidationBase)()
        Me.repository = repository
        Me.Validations.Add(New ModelValidation.Validations.ValidateNotEmpty("Name", "You must enter a name."))

    End Sub

    ''' <summary>
    ''' IsValid is reset to True at the start of each call and set False when a rule fails. All rules run, so
    ''' every failure is reported.
    ''' </summary>
    Public Function Validate(ByRef recordToValidate As OtherRateDescription) As Boolean Implements ICustomEntityValidator(Of OtherRateDescription).Validate

        Me.entityRecord = recordToValidate
        Me.IsValid = True

        For Each validation In Me.Validations
            If Not validation.Validate(Me.entityRecord) Then
                Me.IsValid = False
            End If
        Next

        Return Me.IsValid
    End Function
End Class
