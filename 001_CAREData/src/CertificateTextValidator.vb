Imports CAREData.ModelValidation

''' <summary>
''' Validator for certificate text. Its rule list is left empty, so Validate runs no rules and
''' returns True.
''' </summary>
Public Class CertificateTextValidator
    Inherits ValidatorBase
    Implements ICustomEntityValidator(Of CertificateText)

    Private repository As CertificateTextRepository
    Private entityRecord As CertificateText

    Public Sub New(ByRef repository As CertificateTextRepository)
        MyBase.New()
        IsValid = True
        Validations = New List(Of ValidationBase)
        Me.repository = repository

        'no required validations currently
    End Sub


    ''' <summary>
    ''' Every rule in Validations would run even after one fails, and any failure sets IsValid
    ''' to False.
    ''' </summary>
    Public Function Validate(ByRef recordToValidate As CertificateText) As Boolean Implements ICustomEntityValidator(Of CertificateText).Validate
        IsValid = True
        Me.entityRecord = recordToValidate

        For Each validation As ValidationBase In Validations
            If Not validation.Validate(entityRecord) Then IsValid = False
        Next

        Return IsValid

    End Function
End Class
