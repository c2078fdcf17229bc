' Checks a certificate report type before it is saved; its one rule requires a non-empty Name.
' Validate resets IsValid, then runs every rule without stopping at the first failure, so IsValid
' ends False if any rule fails.
Imports CAREData.ModelValidation
Imports CAREData.ModelValidation.Validations

Public Class CertificateReportTypeValidator
    Inherits ValidatorBase
    Implements ICustomEntityValidator(Of CertificateReportType)

    Private repository As CertificateReportTypeRepository
    Private entityRecord As CertificateReportType

    Public Sub New(ByRef repository As CertificateReportTypeRepository)
        MyBase.New()
        IsValid = True
        Validations = New List(Of ValidationBase)
        Me.repository = repository

        Validations.Add(New ValidateNotEmpty(NameOf(CertificateReportType.Name), "You must enter a name."))
    End Sub


    Public Function Validate(ByRef recordToValidate As CertificateReportType) As Boolean Implements ICustomEntityValidator(Of CertificateReportType).Validate
        ' Reset so a failure from an earlier record does not carry into this one.
        IsValid = True
        Me.entityRecord = recordToValidate

        For Each validation As ValidationBase In Validations
            If Not validation.Validate(entityRecord) Then IsValid = False
        Next

        Return IsValid

    End Function
End Class
