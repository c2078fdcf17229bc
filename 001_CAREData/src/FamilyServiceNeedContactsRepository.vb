' Holds the contacts attached to a family service need. Find, List, Create and DeleteDetail check
' the user's rights first and throw the error summary when a check fails. Find and List load each
' contact's ContactType along with it. UpdateDetail and CreateDetail work directly on the entity
' context. A FamilyServiceNeedContactsValidator built around this repository is the primary
' validator.
Imports CAREData.ModelValidation

Public Class FamilyServiceNeedContactsRepository : Inherits EntityListRepository(Of FamilyServiceNeedContact)
    Public FamilyServiceNeedContactsValidator As FamilyServiceNeedContactsValidator
    Public Sub New(ByRef EntityData As CAREEntities, ByVal Username As String)
        MyBase.New(EntityData, Username)
        ObjectName = "FamilyEmploymentForm"
        CannotAddMessage = "You do not have permission to add a new family employment contacts record."
        CannotDeleteMessage = "You do not have permission to delete family employment contacts records."
        CannotEditMessage = "You do not have permission to edit family employment contacts records."
        CannotViewMessage = "You do not have permission to view family employment contacts records."

        FamilyServiceNeedContactsValidator = New FamilyServiceNeedContactsValidator(Me)
        PrimaryValidator = FamilyServiceNeedContactsValidator
        EntityGroup = "FamilyServiceNeedContacts"

        Initialize()
    End Sub

    Public Overrides Function Find(ByVal id As Integer) As FamilyServiceNeedContact
        Dim record As FamilyServiceNeedContact

        If SecurityValidations.HasViewRights(CannotViewMessage) Then
            ' Including ContactType loads it in the same query; Nothing is returned when no
            ' contact has this ID.
            record = (From e In Entities.FamilyServiceNeedContacts.Include("ContactType") Where e.ID = id Select e).FirstOrDefault
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If

        Return record
    End Function

    ''' <summary>
    ''' Here id is a FamilyServiceNeedID, not a contact ID, and the default 0 filters on need 0.
    ''' </summary>
    Public Overrides Function List(Optional id As Integer = 0) As List(Of FamilyServiceNeedContact)
        Dim records As List(Of FamilyServiceNeedContact)

        If SecurityValidations.HasViewRights(CannotViewMessage) Then
            records = (From e In Entities.FamilyServiceNeedContacts.Include("ContactType") Where e.FamilyServiceNeedID = id Select e).ToList
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If

        Return records
    End Function

    Public Overrides Function Create(ByVal record As FamilyServiceNeedContact) As FamilyServiceNeedContact
        Dim newRecord As New FamilyServiceNeedContact

        ' Add permission is tested through HasEditRights with the add message; the work then goes
        ' to the two-argument Create overload.
        If SecurityValidations.HasEditRights(CannotAddMessage) Then
            newRecord = Create(record, True)
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If

        Return newRecord
    End Function

    Function DeleteDetail(ByVal record As FamilyServiceNeedContact) As Boolean
        If SecurityValidations.HasDeleteRights(CannotDeleteMessage) Then
            Entities.DeleteObject(record)

            ' SaveChanges returns the affected row count, which converts to True when any row was
            ' removed and to False when none was.
            Return Entities.SaveChanges
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    ''' <summary>
    ''' Saves every pending change in the context and hands back the same record, so the record must
    ''' already be tracked by Entities.
    ''' </summary>
    Public Function UpdateDetail(ByVal record As FamilyServiceNeedContact) As FamilyServiceNeedContact
        Dim updateLock As New Object

        Try
            Entities.SaveChanges()

            Return record
        Catch ex As Exception
            Throw
        End Try
    End Function

    Public Function CreateDetail(ByVal record As FamilyServiceNeedContact) As FamilyServiceNeedContact
        Dim newRecord As New Object

        newRecord = record
        Try
            ' newRecord is typed as Object, so this call and the ID read below are late-bound.
            Entities.AddToFamilyServiceNeedContacts(newRecord)

            SaveChanges()

            ' The key is read after saving, once the store has assigned it, and the row is then
            ' fetched again from the context.
            Dim ID As Integer = newRecord.ID

            Return (From e In Entities.FamilyServiceNeedContacts Where e.ID = ID).FirstOrDefault
        Catch ex As Exception
            Throw
        End Try
    End Function
End Class
