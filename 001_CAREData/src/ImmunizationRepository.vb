''' <summary>
''' Finds, lists and deletes Immunization lookup records through the shared entity context, checking
''' view or delete rights first. The constructor configures the base repository with the form name,
''' permission messages and a primary validator, then calls Initialize. Delete runs the rights
''' check, then an ImmunizationDeletionValidator that refuses records still linked to children, and
''' only then removes the record and saves. HasChildWithImmunization is the query that validator
''' relies on.
''' </summary>
Public Class ImmunizationRepository
    Inherits EntityListRepository(Of Immunization)
    Public Sub New(ByRef EntityData As CAREEntities, ByVal Username As String)
        MyBase.New(EntityData, Username)
        CAREDataRepository = New CAREDataRepository(EntityData, Username)
        ObjectName = "SetupImmunizationForm"
        CannotAddMessage = "You do not have permission to add a new entry."
        CannotDeleteMessage = "You do not have permission to delete entries."
        CannotEditMessage = "You do not have permission to edit entries."
        CannotViewMessage = "You do not have permission to view entries."
        ImmunizationValidator = New ImmunizationValidator(Me)
        PrimaryValidator = ImmunizationValidator
        EntityGroup = "Immunizations"
        ' Initialize is called only after the object name, messages, validator and entity group
        ' above have been assigned.
        Initialize()
    End Sub
    Public ImmunizationValidator As ImmunizationValidator
    Public Overrides Function Find(ByVal id As Integer) As Immunization
        If SecurityValidations.HasViewRights(CannotViewMessage, 0) Then
            ' Returns Nothing when no Immunization has this ID.
            Dim Immunization = Entities.Immunizations.Where(Function(i) i.ID = id).FirstOrDefault
            Return Immunization
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function
    Public Function FindByCode(ByVal code As String) As Immunization
        'Note that this returns the first Immunization with the short code supplied.
        Dim Immunization = Entities.Immunizations.Where(Function(i) i.Code = code).FirstOrDefault
        Return Immunization
    End Function

    Public Overrides Function List(Optional ByVal id As Integer = 0) As List(Of Immunization)
        If SecurityValidations.HasViewRights(CannotViewMessage, 0) Then
            ' The id argument is not used; every Immunization is returned sorted by Name, so
            ' "Polio" and "DTaP" come back as DTaP, Polio.
            Return Entities.Immunizations.OrderBy(Function(n) n.Name).ToList()
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    Public Overrides Function Delete(ByVal record As Immunization) As Boolean
        Dim DeletionValidator = New ImmunizationDeletionValidator(Me)
        Validators.Add(DeletionValidator)
        ' Rights are checked before links, so a user without delete rights gets the rights error
        ' even for a linked record.
        If SecurityValidations.HasDeleteRights(CannotDeleteMessage, 0) Then
            If DeletionValidator.Validate(record) Then
                Entities.DeleteObject(record)
                ' True when SaveChanges reports at least one written entry; refusals throw rather
                ' than return False.
                Return Entities.SaveChanges() <> 0
            Else
                Throw New ModelValidation.ModelValidationException(DeletionValidator.Message)
            End If
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    Public Function HasChildWithImmunization(ByVal ID As Integer) As Boolean
        ' All matching child rows are loaded and counted; any count above zero means the
        ' immunization is in use.
        Dim Entities = Me.Entities.ChildImmunizations.Where(Function(e) e.ImmunizationID = ID).ToList
        Return Entities.Count > 0
    End Function
End Class
