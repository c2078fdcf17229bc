''' <summary>
''' Gives permission-checked find, list and delete of eligibilities over the shared CAREEntities
''' context. Each operation first asks SecurityValidations for the matching right and throws a
''' ModelValidationException with its error summary when refused. Delete also runs an
''' EligibilityDeletionValidator, which calls HasFamilyWithEligibility here, and only then removes
''' the record and saves.
''' </summary>
Public Class EligibilityRepository

    Inherits EntityListRepository(Of Eligibility)
    Public EligibilityValidator As EligibilityValidator

    Public Sub New(ByRef EntityData As CAREEntities, ByVal Username As String)
        MyBase.New(EntityData, Username)
        CAREDataRepository = New CAREDataRepository(EntityData, Username)
        ObjectName = "SetupEligibilityForm"
        CannotAddMessage = "You do not have permission to add a new entry."
        CannotDeleteMessage = "You do not have permission to delete entries."
        CannotEditMessage = "You do not have permission to edit entries."
        CannotViewMessage = "You do not have permission to view entries."
        EligibilityValidator = New EligibilityValidator(Me)
        PrimaryValidator = EligibilityValidator
        EntityGroup = "Eligibilities"
        ' Initialize comes last, after the object name, messages, validator and entity group are
        ' assigned.
        Call Initialize()
    End Sub

    Public Overrides Function Find(ByVal id As Integer) As Eligibility
        If SecurityValidations.HasViewRights(CannotViewMessage) Then
            ' Nothing is returned when no eligibility has this ID.
            Find = (From i In Entities.Eligibilities
                    Where i.ID = id).FirstOrDefault()
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    Public Overrides Function List(Optional id As Integer = Nothing) As List(Of Eligibility)
        If SecurityValidations.HasViewRights(CannotViewMessage) Then
            List = (From n In Entities.Eligibilities
                    Order By n.Name).ToList()
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    Public Overrides Function Delete(record As Eligibility) As Boolean
        ' A new deletion validator is made and added to Validators on each call, even when delete
        ' rights are then refused.
        Dim Validator = New EligibilityDeletionValidator(Me)
        Validators.Add(Validator)
        If SecurityValidations.HasDeleteRights(CannotDeleteMessage) Then
            If Validator.Validate(record) Then
                Entities.DeleteObject(record)
                ' True if SaveChanges reports any written change, false if it reports zero.
                Delete = Entities.SaveChanges() <> 0
            Else
                Throw New ModelValidation.ModelValidationException(Validator.Message)
            End If
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If

    End Function

    Public Function HasFamilyWithEligibility(ID As Integer) As Boolean
        ' All matching rows are brought into a list and counted; any count above zero means a
        ' family uses the eligibility.
        Return (From e In Entities.FamilyEligibilities
                Where e.EligibilityID = ID).ToList.Count > 0
    End Function


End Class
