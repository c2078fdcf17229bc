''' <summary>
''' Validates an Employer against two rules fixed in the constructor: the name must not be empty,
''' and an industry type must be selected from its list. Validate resets IsValid, runs every rule on
''' the record and returns the combined result.
''' </summary>
Public Class EmployerValidator
    Inherits ModelValidation.ValidatorBase
    Implements ModelValidation.ICustomEntityValidator(Of Employer)

    ' The current repository class.
    Private repository As EmployerRepository

    ' The current record used for validation.
    Private entityRecord As Employer

    Public Sub New(ByRef repository As EmployerRepository)
        MyBase.New()
        Me.IsValid = True
        Me.Validations = New List(Of ModelValidation.ValidationBase)
        Me.repository = repository

        Me.Validations.Add(New ModelValidation.Validations.ValidateNotEmpty("Name",
                                                                            "You must enter a name."))

        Me.Validations.Add(New ModelValidation.Validations.ValidateNotEmptyListItem("IndustryTypeID",
                                                                                        "You must select an Industry Type."))
    End Sub

    Public Function Validate(ByRef recordToValidate As Employer) As Boolean _
           Implements ModelValidation.ICustomEntityValidator(Of Employer).Validate

        Me.entityRecord = recordToValidate
        Me.IsValid = True
        ' Every rule runs even after one fails, so all failing fields are checked, not just the
        ' first.
        For Each validation In Validations
            If Not validation.Validate(Me.entityRecord) Then
                Me.IsValid = False
            End If
        Next
        Return Me.IsValid
    End Function

End Class
