' Stores and reads a family's case notes through the shared entity repository base, with a
' companion validator that checks each note's date. Create, Update and Delete first look up the
' owning family's division into familyDivisionID, and the constructor does the same for the family
' it is given. Reads check view rights first and throw ModelValidationException with the error
' summary when refused. Listing hides some note types unless the user also has view rights on
' FamilyNotesForm_SMS. Two helpers hand work to stored procedures, one copying a note to a
' provider log and one sending a note as a message.
Imports CAREData.ModelValidation
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Data.SqlClient

Public Class FamilyCaseNoteRepository
    Inherits EntityListRepository(Of FamilyCaseNote)

    Public Overrides Function Create(ByVal record As FamilyCaseNote) As FamilyCaseNote

        ' we need to look up the divisionid before saving which uses the family division for permission checking
        SetFamilyDivisionID(record.FamilyID)

        Return MyBase.Create(record)
    End Function


    Public Overrides Function Delete(ByVal record As FamilyCaseNote) As Boolean
        ' we need to look up the divisionid before saving which uses the family division for permission checking
        SetFamilyDivisionID(record.FamilyID)

        Return MyBase.Delete(record)
    End Function

    Public Overrides Function Find(ByVal id As Integer) As FamilyCaseNote
        If SecurityValidations.HasViewRights(CannotViewMessage) Then
            ' Loads the note type and communication together with the note, and returns Nothing
            ' when no note has this ID.
            Return (From e In Entities.FamilyCaseNotes.Include("FamilyNoteType").Include("FamilyCommunication")
                    Where e.ID = id
                    Select e).FirstOrDefault
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    Public Overrides Function List(Optional ByVal parentID As Integer = 0) As System.Collections.Generic.List(Of FamilyCaseNote)
        If SecurityValidations.HasViewRights(CannotViewMessage) Then
            ' get security rights to determine if we can show private records
            Dim securityRight = SecurityRepository.FindObjectRights("FamilyNotesForm_SMS")

            ' Notes whose type code is "02" are left out unless the FamilyNotesForm_SMS right
            ' allows viewing. The newest NotesDate comes first, and EntryDate breaks ties between
            ' notes on the same date.
            Return (From e In Entities.FamilyCaseNotes.Include("FamilyNoteType").Include("FamilyCommunication")
                    Where e.FamilyID = parentID And (e.FamilyNoteType.Code <> "02" Or securityRight.CanView = True)
                    Select e
                    Order By e.NotesDate Descending, e.EntryDate Descending).ToList
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function


    ''' <summary>
    ''' Unlike List, a user without the FamilyNotesForm_SMS right keeps only notes of type code
    ''' "01". A note of any other code, not only "02", is dropped from the result.
    ''' </summary>
    Public Function ListByQuery(parentId As Integer, query As String) As List(Of FamilyCaseNote)
        Dim securityRight = SecurityRepository.FindObjectRights("FamilyNotesForm_SMS")

        Dim caseNotes = New List(Of FamilyCaseNote)
        If SecurityValidations.HasViewRights(CannotViewMessage, 0) Then
            ' An empty query returns the empty list without calling the procedure.
            If query <> "" Then
                Dim values = query.Split(",")
                ' Only the first two comma-separated parts are checked. For a query of "," both
                ' parts are empty, so the procedure receives an empty string instead of the raw
                ' text.
                If values(0) <> "" OrElse values(1) <> "" Then
                    caseNotes = Entities.Family_lstNotes(parentId, query).ToList()
                Else
                    caseNotes = Entities.Family_lstNotes(parentId, "").ToList()
                End If
                If securityRight.CanView Then
                    Return caseNotes
                Else
                    Return caseNotes.Where(Function(e) e.FamilyNoteType.Code = "01").ToList()
                End If
            End If
            Return caseNotes
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function


    Public Overrides Function Update(ByVal record As FamilyCaseNote) As FamilyCaseNote
        ' we need to look up the divisionid before saving which uses the family division for permission checking
        SetFamilyDivisionID(record.FamilyID)

        Return MyBase.Update(record)
    End Function

    Public Function CopyToProviderLogNotes(ID As Integer, ProviderID As Integer, LogDate As DateTime, LogNotes As String) As Integer
        ' Passes the current UserID along with the note and provider details, and returns the
        ' procedure's integer result unchanged.
        Return Entities.FamilyNotes_CopyToProviderLog(ID, ProviderID, LogDate, LogNotes, UserID)
    End Function

    Public Sub SendMessage(familyNoteID As Integer)
        Dim params(0) As SqlClient.SqlParameter
        ' The procedure takes the note ID as its single parameter.
        params(0) = New SqlParameter("@crifamilyNoteID", familyNoteID)

        Dim databaseUtils = New DatabaseUtilities(Entities.Connection)
        databaseUtils.ExecuteProcedure("spSendNoteAsMessage", params)
    End Sub
    ''' <summary>
    ''' When no family has this ID, familyDivisionID keeps whatever value it held before instead of
    ''' being cleared.
    ''' </summary>
    Private Sub SetFamilyDivisionID(ByVal familyID As Integer)
        Dim family = (From f In Entities.Families
                     Where f.ID = familyID).FirstOrDefault()
        If family IsNot Nothing Then
            Me.familyDivisionID = family.DivisionID
        End If
    End Sub

    Public FamilyCaseNoteValidations As FamilyCaseNoteValidator
    Public Sub New(ByRef EntityData As CAREEntities, ByVal Username As String, Optional ByVal familyID As Integer = 0)
        MyBase.New(EntityData, Username)
        ObjectName = "FamilyNotesForm"
        CannotAddMessage = "You do not have permission to add a new case note record."
        CannotDeleteMessage = "You do not have permission to delete case note records."
        CannotEditMessage = "You do not have permission to edit case note records."
        CannotViewMessage = "You do not have permission to view case note records."

        FamilyCaseNoteValidations = New FamilyCaseNoteValidator(Me)
        PrimaryValidator = FamilyCaseNoteValidations
        EntityGroup = "FamilyCaseNotes"
        ' The family ID is stored as the user's family context and its division is looked up.
        ' Initialize is called only after every setting above is in place.
        Me.UserFamilyID = familyID
        SetFamilyDivisionID(familyID)
        Call Initialize()
    End Sub
End Class
''' <summary>
''' Runs its date rule against a case note and records the combined outcome in IsValid.
''' </summary>
Public Class FamilyCaseNoteValidator
    Inherits ValidatorBase
    Implements ICustomEntityValidator(Of FamilyCaseNote)

    Private repository As FamilyCaseNoteRepository
    Private FamilyCaseNote As FamilyCaseNote
    Public Sub New(ByRef repository As FamilyCaseNoteRepository)
        MyBase.New()
        IsValid = True
        Validations = New List(Of ValidationBase)
        Me.repository = repository
        ' Validations for all users
        Validations.Add(New ModelValidation.Validations.ValidateDate("NotesDate", "You must enter a valid date."))

    End Sub

    ''' <summary>
    ''' IsValid is set to True at the start of each call. The result depends only on the note
    ''' passed to this call.
    ''' </summary>
    Public Function Validate(ByRef casenoteToValidate As FamilyCaseNote) As Boolean Implements ICustomEntityValidator(Of FamilyCaseNote).Validate
        ' The note is kept in a field, so it holds the last note validated until the next call.
        FamilyCaseNote = casenoteToValidate
        IsValid = True
        ' Every rule runs even after one fails, so each failing rule is still checked before the
        ' combined result is returned.
        For Each validator In Validations
            If Not validator.Validate(FamilyCaseNote) Then
                IsValid = False
            End If
        Next
        Return IsValid
    End Function

End Class
