''' <summary>
''' Finds, lists and deletes IndustryType lookup records through the shared entity context, with
''' each operation gated by a view or delete rights check. The constructor sets the form name,
''' permission messages and IndustryTypeValidator as the primary validator before calling
''' Initialize. Delete checks rights, then runs an IndustryTypeDeletionValidator that uses
''' HasEmployerWithIndustryType and HasFamilyEmploymentWithIndustryType. Only if both pass does it
''' remove the record and save.
''' </summary>
Public Class IndustryTypeRepository
    Inherits EntityListRepository(Of IndustryType)
    Public Sub New(ByRef EntityData As CAREEntities, ByVal Username As String)
        MyBase.New(EntityData, Username)
        CAREDataRepository = New CAREDataRepository(EntityData, Username)
        ObjectName = "SetupIndustryTypeForm"
        CannotAddMessage = "You do not have permission to add a new entry."
        CannotDeleteMessage = "You do not have permission to delete entries."
        CannotEditMessage = "You do not have permission to edit entries."
        CannotViewMessage = "You do not have permission to view entries."
        IndustryTypeValidator = New IndustryTypeValidator(Me)
        PrimaryValidator = IndustryTypeValidator
        EntityGroup = "IndustryTypes"
        Initialize()
    End Sub
    Public IndustryTypeValidator As IndustryTypeValidator
    Public Overrides Function Find(ByVal id As Integer) As IndustryType
        If SecurityValidations.HasViewRights(CannotViewMessage, 0) Then
            ' Nothing is returned when no IndustryType has this ID.
            Dim IndustryType = Entities.IndustryTypes.Where(Function(i) i.ID = id).FirstOrDefault
            Return IndustryType
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function
    Public Overrides Function List(Optional ByVal id As Integer = 0) As List(Of IndustryType)
        If SecurityValidations.HasViewRights(CannotViewMessage, 0) Then
            ' The id argument is ignored; all rows come back ordered by Name.
            Return Entities.IndustryTypes.OrderBy(Function(n) n.Name).ToList()
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    Public Overrides Function Delete(ByVal record As IndustryType) As Boolean
        Dim DeletionValidator = New IndustryTypeDeletionValidator(Me)
        Validators.Add(DeletionValidator)
        If SecurityValidations.HasDeleteRights(CannotDeleteMessage, 0) Then
            ' A linked record makes Validate return False, and the deletion validator's Message
            ' becomes the exception text, so callers see why the delete was refused.
            If DeletionValidator.Validate(record) Then
                Entities.DeleteObject(record)
                ' True when SaveChanges reports at least one written entry; refusals throw instead
                ' of returning False.
                Return Entities.SaveChanges <> 0
            Else
                Throw New ModelValidation.ModelValidationException(DeletionValidator.Message)
            End If
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    Public Function HasEmployerWithIndustryType(ByVal IndustryTypeID As Integer) As Boolean
        ' FirstOrDefault stops at the first matching Employer, so the answer is True as soon as
        ' one exists.
        Return Entities.Employers.Where(Function(e) e.IndustryTypeID = IndustryTypeID).FirstOrDefault IsNot Nothing
    End Function

    Public Function HasFamilyEmploymentWithIndustryType(ByVal IndustryTypeID As Integer) As Boolean
        Return Entities.FamilyEmployments.Where(Function(e) e.IndustryTypeID = IndustryTypeID).FirstOrDefault IsNot Nothing
    End Function
End Class
