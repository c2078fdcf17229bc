' Validates a Certificate by running a fixed list of checks built in the constructor: a valid
' creation date, a valid effective date, and a server-side check that the certificate's schedule
' is effective on its effective date. Validate passes the certificate through every check in turn
' and returns the combined result. The nested check asks the repository given to the constructor
' whether the schedule is effective.
Imports CAREData.ModelValidation

Public Class ScheduleNOACertificateValidator

    Inherits ValidatorBase
    Implements ICustomEntityValidator(Of Certificate)

    Private repository As ScheduleNOACertificateRepository

    Sub New(ByRef repository As ScheduleNOACertificateRepository)
        IsValid = True
        Validations = New List(Of ValidationBase)()
        Me.repository = repository
        Me.Validations.Add(New Validations.ValidateDate("CreationDate", "You must enter a valid creation date."))
        Me.Validations.Add(New Validations.ValidateDate("EffectiveDate", "You must enter a valid effective date."))
        ' Starts with an empty message, and CheckEffective sets Message only when it fails.
        Me.Validations.Add(New ValidateEffectiveSchedule("EffectiveDate", "", Me.repository))
    End Sub

    Private certificate As Certificate

    Public Function Validate(ByRef entityToValidate As Certificate) As Boolean Implements ICustomEntityValidator(Of Certificate).Validate
        IsValid = True

        Me.certificate = entityToValidate

        ' Every check runs even after one fails, so each failing check can report its own message.
        For Each validation As ValidationBase In Validations
            If Not validation.Validate(Me.certificate) Then IsValid = False
        Next

        Return IsValid
    End Function

    Public Class ValidateEffectiveSchedule

        Inherits ValidationBase

        Private repository As ScheduleNOACertificateRepository

        Public Sub New(_field As String, _errorMessage As String, ByRef repository As ScheduleNOACertificateRepository)
            MyBase.New(_field, _errorMessage, ValidationScope.Server)
            Me.repository = repository
        End Sub

        Public Overrides Function Validate(Optional ByRef dataObject As Object = Nothing) As Boolean

            'Compare Data
            Dim cert As Certificate = dataObject
            IsValid = CheckEffective(cert)
            dataObject = cert

            Return IsValid
        End Function

        Public Function CheckEffective(ByRef cert As Certificate) As Boolean
            Dim ScheduleID As Integer
            ' Only the first linked schedule is checked, and with no linked schedules the ID
            ' passed to the repository is 0.
            ScheduleID = If(cert.CertificateSchedules.ElementAtOrDefault(0) IsNot Nothing, cert.CertificateSchedules.ElementAtOrDefault(0).ScheduleID, 0)
            Dim scheduleEffective As Boolean
            ' The repository is queried before the report-type and RequireActiveSchedule checks,
            ' so it is called even when its answer is ignored.
            scheduleEffective = repository.IsEffective(cert.EffectiveDate, ScheduleID)

            If cert.CertificateReportTypeID = 1 Then 'NOA
                Return True
            End If

            If Not cert.RequireActiveSchedule Then Return True

            If Not scheduleEffective Then
                Message = "The schedule must be effective in order to generate an NOA/Certificate"
                Return False
            End If
            Return True

        End Function
    End Class

End Class
