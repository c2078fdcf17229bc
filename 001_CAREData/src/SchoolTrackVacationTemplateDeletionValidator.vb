' Decides whether a vacation template may be deleted by running a list of rules, built once in the
' constructor, over the record. Its only rule asks the repository whether any school track
' vacation still refers to the template's ID, and fails with a message naming the template if one
' does. Validate returns the combined result and leaves the failing rule's text in Message for the
' caller.
Imports CAREData.ModelValidation
Imports CAREData.ModelValidation.Validations

Public Class SchoolTrackVacationTemplateDeletionValidator
    Inherits ValidatorBase
    Implements ICustomEntityValidator(Of SchoolTrackVacationTemplate)

    Public Message As String = ""

    Private repository As SchoolTrackVacationTemplateRepository
    Private recordToValidate As SchoolTrackVacationTemplate

    Sub New(ByRef repository As SchoolTrackVacationTemplateRepository)
        IsValid = True
        Validations = New List(Of ValidationBase)
        Me.repository = repository

        Validations.Add(New ValidateLinkedRecords("TemplateSchoolTrackVacationID", Me.repository))
    End Sub

    ''' <summary>
    ''' IsValid is reset first so a result from an earlier call does not carry over; every rule
    ''' runs, and if several fail, Message holds the text of the last one to fail.
    ''' </summary>
    Public Function Validate(ByRef recordToValidate As SchoolTrackVacationTemplate) As Boolean Implements ICustomEntityValidator(Of SchoolTrackVacationTemplate).Validate
        IsValid = True

        Me.recordToValidate = recordToValidate

        'Validate each validation rule, and save the message of any that fail.
        For Each validation In Validations
            If Not validation.Validate(Me.recordToValidate) Then
                Message = validation.Message
                IsValid = False
            End If
        Next

        Return IsValid

    End Function

    Public Class ValidateLinkedRecords
        Inherits ValidationBase
        Private repository As SchoolTrackVacationTemplateRepository
        Sub New(_field As String, ByRef repository As SchoolTrackVacationTemplateRepository)
            MyBase.New(_field, "", ValidationScope.Server)
            Me.repository = repository
        End Sub

        Public Overrides Function Validate(Optional ByRef dataObject As Object = Nothing) As Boolean

            If CheckSchoolWithTemplateVacation(dataObject) Then
                ' Name is read late-bound from the object, so the record passed must expose a Name
                ' member.
                Message = dataObject.Name + " " + "is linked to at least 1 school record and cannot be deleted."
                Return False
            Else
                Return True
            End If

        End Function

        Public Function CheckSchoolWithTemplateVacation(ByRef record As SchoolTrackVacationTemplate) As Boolean
            Return repository.HasSchoolWithVacationTempalte(record.ID)
        End Function

    End Class


End Class
