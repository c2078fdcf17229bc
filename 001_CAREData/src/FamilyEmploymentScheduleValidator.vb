' Checks that a schedule effective date, fixed when the validator is built, is not earlier than an
' employment record's start date. Validate first writes that date onto the record's
' ScheduleEffectiveDate, and the nested rule then reads it from the record. Each call resets
' IsValid, and Message holds the text of the last rule that failed.
Imports CAREData.ModelValidation
Imports CAREData.ModelValidation.Validations

Public Class FamilyEmploymentScheduleValidator
    Inherits ValidatorBase
    Implements ICustomEntityValidator(Of FamilyEmployment)

    Private repository As FamilyEmploymentRepository
    Private recordToValidate As FamilyEmployment
    Private EffectiveDate As Date

    Public Message As String = ""

    Public Sub New(ByRef repository As FamilyEmploymentRepository, ByVal EffectiveDate As Date)
        IsValid = True
        Validations = New List(Of ValidationBase)
        Me.repository = repository
        Me.EffectiveDate = EffectiveDate

        Validations.Add(New ValidateLinkedRecords("FamilyEmploymentID", Me.repository))
    End Sub

    Public Function Validate(ByRef recordToValidate As FamilyEmployment) As Boolean Implements ICustomEntityValidator(Of FamilyEmployment).Validate
        IsValid = True
        Me.recordToValidate = recordToValidate
        ' This changes the caller's record, so it keeps the new ScheduleEffectiveDate even when
        ' validation fails.
        Me.recordToValidate.ScheduleEffectiveDate = EffectiveDate

        For Each validator In Validations

            If Not validator.Validate(Me.recordToValidate) Then
                ' Message is only set on failure and never cleared, so text from an earlier failed
                ' call remains after a later call passes.
                Message = validator.Message
                IsValid = False
            Else
            End If
        Next


        Return IsValid
    End Function

    Class ValidateLinkedRecords
        Inherits ValidationBase

        Private repository As FamilyEmploymentRepository

        Public Sub New(ByVal _field As String, ByRef repository As FamilyEmploymentRepository)
            MyBase.New(_field, "", ValidationScope.Server)
            Me.repository = repository
        End Sub


        Public Overrides Function Validate(Optional ByRef dataObject As Object = Nothing) As Boolean
            Dim startdate As Date = dataObject.StartDate
            ' Only a strictly earlier date fails, so a schedule starting on the start date itself
            ' passes.
            If CDate(dataObject.ScheduleEffectiveDate) < startdate Then
                Me.Message = "Schedule Effective Date should be on or after employment start date."
                Return False
            Else
                Return True
            End If

        End Function

    End Class


End Class
