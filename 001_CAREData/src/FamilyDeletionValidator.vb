''' <summary>
''' Decides whether a Family record may be deleted by running a list of server-side validations
''' against it and recording a user-facing reason when one fails. The constructor registers one
''' ValidateLinkedRecords check that shares the caller's FamilyRepository, and Validate passes the
''' record to each registered check in turn. That nested check asks the repository whether
''' attendance, payment or fee history exists for the family's ID and reports the first kind it
''' finds. IsValid is reset at the start of every Validate call, so one validator instance can be
''' reused across records.
''' </summary>
Public Class FamilyDeletionValidator
    Inherits ModelValidation.ValidatorBase
    Implements ModelValidation.ICustomEntityValidator(Of Family)

    Public Message As String = ""
    Private repository As FamilyRepository
    Private recordToValidate As Family

    Public Sub New(ByRef repository As FamilyRepository)

        ' Starts valid.
        IsValid = True
        Validations = New List(Of ModelValidation.ValidationBase)
        Me.repository = repository
        Validations.Add(New ValidateLinkedRecords("FamilyID", Me.repository))

    End Sub

    ''' <summary>
    ''' Every registered validation runs even after one fails, so when several fail Message ends up
    ''' holding the last failing one's text; Message is only assigned on failure and is left as it
    ''' was when all pass.
    ''' </summary>
    Public Function Validate(ByRef recordToValidate As Family) As Boolean Implements ModelValidation.ICustomEntityValidator(Of Family).Validate
        IsValid = True
        Me.recordToValidate = recordToValidate
        ' loop thru each validation and validate each..if one fails, make sure we set Message
        For Each validator In Validations
            If Not validator.Validate(Me.recordToValidate) Then
                Message = validator.Message
                IsValid = False
            End If
        Next validator
        Return IsValid
    End Function

    Public Class ValidateLinkedRecords
        Inherits ModelValidation.ValidationBase
        Private repository As FamilyRepository
        Public Sub New(_field As String, ByRef repository As FamilyRepository)
            ' The message starts empty and is filled in by Validate when a check finds linked
            ' history; the field name given here is "FamilyID".
            MyBase.New(_field, "", ModelValidation.ValidationScope.Server)
            Me.repository = repository
        End Sub

        ''' <summary>
        ''' Checks run in a fixed order (attendance, payments, archived payments, fees, archived
        ''' fees), and the first that finds history sets Message and returns False. A family with
        ''' both payments and fees therefore reports only the payment message. The result is True
        ''' only when no check finds anything.
        ''' </summary>
        Public Overrides Function Validate(Optional ByRef dataObject As Object = Nothing) As Boolean
            If CheckAttendanceHistoryItems(dataObject) Then
                Message = "This family has children with attendance records in the system. The family cannot be deleted."
                Return False
            ElseIf CheckFamilyPaymentHistoryItems(dataObject) Then
                Message = "This Family has payments in the system. The Family cannot be deleted."
                Return False
            ElseIf CheckFamilyPaymentHistoryArchiveItems(dataObject) Then
                Message = "This Family has archived payments in the system. The Family cannot be deleted."
                Return False
            ElseIf CheckFamilyFeeHistoryItems(dataObject) Then
                Message = "This Family has family fees in the system. The Family cannot be deleted."
                Return False
            ElseIf CheckFamilyFeeHistoryArchivedItems(dataObject) Then
                Message = "This Family has archived family fees in the system. The Family cannot be deleted."
                Return False
            Else
                Return True
            End If
        End Function

        Public Function CheckAttendanceHistoryItems(ByRef Family As Family) As Boolean
            Return repository.HasAttendanceHistoryItems(Family.ID)
        End Function

        Public Function CheckPrintedAttendanceSheet(ByRef Family As Family) As Boolean
            Return repository.HasPrintedAttendanceSheet(Family.ID)
        End Function

        Public Function CheckFamilyFeeHistoryItems(ByRef Family As Family) As Boolean
            Return repository.HasFamilyFeeHistoryItems(Family.ID)
        End Function

        Public Function CheckFamilyFeeHistoryArchivedItems(ByRef Family As Family) As Boolean
            Return repository.HasFamilyFeeHistoryArchivedItems(Family.ID)
        End Function

        ''' <summary>
        ''' Both payment checks look up the repository's provider payment history, current and
        ''' archived, by the family's ID.
        ''' </summary>
        Public Function CheckFamilyPaymentHistoryItems(ByRef Family As Family) As Boolean
            Return repository.HasProviderPaymentHistoryItems(Family.ID)
        End Function

        Public Function CheckFamilyPaymentHistoryArchiveItems(ByRef Family As Family) As Boolean
            Return repository.HasProviderPaymentHistoryArchiveItems(Family.ID)
        End Function

    End Class

End Class
