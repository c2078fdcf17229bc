' Checks a family school's schedule by first writing a fixed effective date onto the record and
' then comparing it with the record's start date. The constructor stores that date and registers
' the one check. Each Validate call changes the caller's record, even when validation fails, and
' reports the result through IsValid and Message.
Imports CAREData.ModelValidation

Public Class FamilySchoolScheduleValidator
    Inherits ValidatorBase
    Implements ICustomEntityValidator(Of FamilySchool)

    Public Message As String = ""
    Private repository As FamilySchoolRepository
    Private recordToValidate As FamilySchool
    Private EffectiveDate As Date

    Public Class ValidateLinkedRecords
        Inherits ValidationBase
        Private repository As FamilySchoolRepository
        Sub New(ByVal _field As String, ByRef repository As FamilySchoolRepository)
            MyBase.New(_field, "", ValidationScope.Server)
            Me.repository = repository
        End Sub
        Overrides Function Validate(Optional ByRef dataObject As Object = Nothing) As Boolean
            'Schedule effective date must be on or after start date.
            Dim startDate As Date = CDate(dataObject.StartDate)
            ' The dates are read late-bound from the Object argument. An effective date one day
            ' before the start date fails, and the same day passes.
            If CDate(dataObject.ScheduleEffectiveDate) < startDate Then
                Message = "Schedule Effective Date should be on or after school start date."
                Return False
            Else
                Return True
            End If

        End Function
    End Class


    Sub New(ByRef repository As FamilySchoolRepository, ByVal EffectiveDate As Date)
        IsValid = True
        Validations = New List(Of ValidationBase)
        Me.repository = repository
        Me.EffectiveDate = EffectiveDate
        Validations.Add(New ValidateLinkedRecords("FamilySchoolID", Me.repository))

    End Sub

    Public Function Validate(ByRef recordToValidate As FamilySchool) As Boolean Implements ICustomEntityValidator(Of FamilySchool).Validate
        Me.recordToValidate = recordToValidate
        ' This must run before the loop, because the check reads ScheduleEffectiveDate from this
        ' record.
        Me.recordToValidate.ScheduleEffectiveDate = EffectiveDate
        IsValid = True
        ' Both are reset so a failure from an earlier call does not carry over.
        Message = ""

        For Each v In Validations
            If v.Validate(Me.recordToValidate) = False Then
                ' If more checks were added, a later failure would overwrite an earlier message.
                Message = v.Message
                IsValid = False
            End If
        Next


        Return IsValid
    End Function
End Class
