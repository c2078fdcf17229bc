' Checks an attendance sheet status entry before it is saved: the sheet id must be numeric and
' present, and the status date must be a valid date that is not in the future. The repository
' builds this validator and hands itself in, and the nested future-date rule keeps that repository
' reference.
Imports CAREData.ModelValidation.Validations

Public Class AttendancesSheetStatusEntryValidator
    Inherits ModelValidation.ValidatorBase
    Implements ModelValidation.ICustomEntityValidator(Of AttendanceSheetStatusEntry)

    Private repository As AttendanceSheetStatusEntryRepository
    Private entityRecord As AttendanceSheetStatusEntry

    Public Sub New(ByRef repository As AttendanceSheetStatusEntryRepository)
        IsValid = True
        Validations = New List(Of ModelValidation.ValidationBase)

        Me.repository = repository

        Validations.Add(New ValidateNumeric("AttendanceSheetID", "Attendance Sheet ID  must be a numeric value."))
        Validations.Add(New ValidateNotEmpty("AttendanceSheetID", "The Attendance Sheet Status record requires an Attendance Sheet ID."))
        Validations.Add(New ValidateDate("StatusDate", "The status date you entered is invalid."))
        Validations.Add(New ValidateFutureDate("StatusDate", "The status date cannot be a future date.", Me.repository))
    End Sub

    ''' <summary>
    ''' IsValid is reset on every call, and the loop does not stop at the first failure, so every
    ''' rule runs and each one can record its own message. The result is False if any rule fails.
    ''' </summary>
    Public Function Validate(ByRef entityToValidate As AttendanceSheetStatusEntry) As Boolean Implements ModelValidation.ICustomEntityValidator(Of AttendanceSheetStatusEntry).Validate
        IsValid = True
        Me.entityRecord = entityToValidate

        For Each validation In Validations
            If Not validation.Validate(entityRecord) Then IsValid = False
        Next

        Return IsValid
    End Function

    Public Class ValidateFutureDate
        Inherits ModelValidation.ValidationBase

        Private repository As AttendanceSheetStatusEntryRepository

        Public Sub New(ByVal _field As String, ByVal _errorMessage As String, ByRef repository As AttendanceSheetStatusEntryRepository)
            ' Registered with client scope, as the base ValidationBase class defines it.
            MyBase.New(_field, _errorMessage, ModelValidation.ValidationScope.Client)
            Me.repository = repository
            Message = _errorMessage
        End Sub
        Public Overrides Function Validate(Optional ByRef dataObject As Object = Nothing) As Boolean
            IsValid = CheckDates(dataObject)
            Return IsValid
        End Function

        ''' <summary>
        ''' A Nothing field value passes. Otherwise CDate parses the string and compares it with the
        ''' local Date.Now, so a status date later today than the current time fails. A string that
        ''' CDate cannot parse throws instead of returning False.
        ''' </summary>
        Public Function CheckDates(ByRef record As Object) As Boolean
            Dim valid As Boolean = True

            Dim stringValue As String = GetValue(record, Field)

            If stringValue IsNot Nothing Then
                If CDate(stringValue) > Date.Now Then
                    valid = False
                End If
            End If

            Return valid
        End Function


    End Class

End Class
