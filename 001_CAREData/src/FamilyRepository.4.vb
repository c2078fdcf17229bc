' Reads and changes a family's compliance and review reminders, contacts, emergency contacts,
' documents and employment records through the Entities context. Contact and document methods
' first ask ContactInfoSecurityValidations or DocumentsSecurityValidations for the matching right.
' On refusal they throw ModelValidationException carrying that validator's ErrorSummary. Add and
' update methods call SaveChanges, then reload the record by ID through the single-record getter,
' so callers get it with its Include'd related entities. Document writes also check division
' rights and user data restriction rights on the owning family. The emergency-contact and
' employment methods run no rights check.
Imports System.Collections.Generic
Imports System.Linq
Imports System.Web

Partial Public Class FamilyRepository
    Inherits SecureRecordRepository(Of Family)

#Region " FamilyCompliance Methods "
    ''' <summary>
    ''' Both queries project into rows with the same property names and order, so Union can combine
    ''' them; Memo is an empty string for compliances so both sides carry a string Memo, and Type
    ''' marks which table a row came from. Cast(Of T) only succeeds for a T that the anonymous row
    ''' objects can be cast to, such as Object.
    ''' </summary>
    Public Function FamilyComplianceReminders(Of T)(ByVal FamilyID As Integer) As IList(Of T)
        Dim compliances = (From c In Entities.FamilyCompliances Where c.FamilyID = FamilyID
                               Select c.ID, [Date] = c.DueDate, Specialist = c.Specialist.FirstName & " " & c.Specialist.LastName, Memo = "", [Type] = "Compliance")
        Dim reminders = (From r In Entities.FamilyReviewDates Where r.FamilyID = FamilyID
                            Select r.ID, [Date] = r.ReviewDate, Specialist = r.Specialist.FirstName & " " & r.Specialist.LastName, Memo = r.ReviewMemo, [Type] = "Reminder")
        ' Union runs in the database and drops identical rows; AsEnumerable makes the Cast and
        ' ToList happen in memory on the fetched rows.
        Return compliances.Union(reminders).AsEnumerable().Cast(Of T)().ToList()
    End Function

#End Region

#Region " FamilyContact Methods "

    Public Function FamilyContact(ByVal FamilyContactID As Integer) As FamilyContact
        Dim fc As FamilyContact
        ' Rights are checked before any query runs; when no contact has the ID, FirstOrDefault
        ' leaves fc as Nothing and Nothing is returned.
        If ContactInfoSecurityValidations.HasViewRights("You do not have permission to view family contact information.", 0) Then
            fc = _
                (From c In Entities.FamilyContacts.Include("Family") _
                         .Include("ContactType")
                 Where c.ID = FamilyContactID
                 Select c).FirstOrDefault()
        Else
            Throw New ModelValidation.ModelValidationException(ContactInfoSecurityValidations.ErrorSummary)
        End If

        Return fc
    End Function
    Public Function FamilyContacts(ByVal FamilyID As Integer) As List(Of FamilyContact)
        Dim records As List(Of FamilyContact)
        If ContactInfoSecurityValidations.HasViewRights("You do not have permission to view family contact information.", 0) Then
            ' Filters through the Family navigation property; a family with no contacts gives an
            ' empty list rather than Nothing.
            records = (From c In Entities.FamilyContacts.Include("Family").Include("ContactType") Where c.Family.ID = FamilyID Select c).ToList()
        Else
            Throw New ModelValidation.ModelValidationException(ContactInfoSecurityValidations.ErrorSummary)
        End If
        Return records
    End Function
    Public Function FamilyEmergencyContacts(ChildID As Integer) As List(Of ChildEmergencyContact_lstContact_Result)
        ' Runs the ChildEmergencyContact_lstContact function import for the child without any
        ' rights check.
        Dim records As List(Of ChildEmergencyContact_lstContact_Result) = Entities.ChildEmergencyContact_lstContact(ChildID).ToList()
        Return records
    End Function

    ''' <summary>
    ''' Adding to the family's collection lets SaveChanges insert the contact and fill in its ID,
    ''' which the reload then uses. The reload repeats the view-rights check, after the insert is
    ''' already saved.
    ''' </summary>
    Public Function AddFamilyContact(ByVal family As Family, ByVal familyContact As FamilyContact) As FamilyContact
        If ContactInfoSecurityValidations.HasAddRights("You do not have permission to add family contact information.", 0) Then
            family.FamilyContacts.Add(familyContact)
            SaveChanges()
            Return Me.FamilyContact(familyContact.ID)
        Else
            Throw New ModelValidation.ModelValidationException(ContactInfoSecurityValidations.ErrorSummary)
        End If
    End Function

    ''' <summary>
    ''' Nothing is attached or copied here; only changes already tracked by Entities for this object
    ''' are written by SaveChanges.
    ''' </summary>
    Public Function UpdateFamilyContact(ByVal familyContact As FamilyContact) As FamilyContact
        If ContactInfoSecurityValidations.HasEditRights("You do not have permission to edit family contact information.", 0) Then
            SaveChanges()
            Return Me.FamilyContact(familyContact.ID)
        Else
            Throw New ModelValidation.ModelValidationException(ContactInfoSecurityValidations.ErrorSummary)
        End If
    End Function
    Public Function UpdateFamilyEmergencyContacts(record As ChildEmergencyContact, ChildID As Integer) As ChildEmergencyContact
        If ContactInfoSecurityValidations.HasEditRights("You do not have permission to edit family contact information.", 0) Then
            ' ContactType is 2 unless the record ID is -2. For example, ID -2 gives 1, and ID 5
            ' gives 2.
            Dim ContactType As Integer = 2
            If record.ID = -2 Then
                ContactType = 1
            End If
            ' The character class removes parentheses, hyphens, whitespace and the '|' character,
            ' so "(555) 123-4567" becomes "5551234567". A Nothing number stays Nothing instead of
            ' reaching Regex.Replace.
            Dim HomePhoneNumber As String = If(record.HomePhoneNumber IsNot Nothing, System.Text.RegularExpressions.Regex.Replace(record.HomePhoneNumber, "[\(|\)|\-|\s]", ""), Nothing)
            Dim CellPhoneNumber As String = If(record.CellPhoneNumber IsNot Nothing, System.Text.RegularExpressions.Regex.Replace(record.CellPhoneNumber, "[\(|\)|\-|\s]", ""), Nothing)
            Dim CellPhoneAddSMS = Utilities.DefaultIfEmpty(record.CellPhoneAddSMS, Nothing)
            Dim PhoneNumber As String = If(record.PhoneNumber IsNot Nothing, System.Text.RegularExpressions.Regex.Replace(record.PhoneNumber, "[\(|\)|\-|\s]", ""), Nothing)
            Dim Extension = Utilities.DefaultIfEmpty(record.Extension, Nothing)
            ' The stored procedure does the update keyed by ChildID and ContactType. The returned
            ' record is the input object, so it does not show the stripped phone numbers.
            Entities.UpdateFamilyEmergenecyContact(ChildID, ContactType, HomePhoneNumber, CellPhoneNumber, CellPhoneAddSMS, PhoneNumber, Extension)
            Return record
        Else
            Throw New ModelValidation.ModelValidationException(ContactInfoSecurityValidations.ErrorSummary)
        End If
    End Function
    Public Sub RemoveFamilyContact(ByVal family As Family, ByVal familyContact As FamilyContact)
        If ContactInfoSecurityValidations.HasDeleteRights("You do not have permission to delete family contact information.", 0) Then
            ' DeleteObject only marks the contact for deletion; the row is removed when
            ' SaveChanges runs.
            Entities.DeleteObject(familyContact)
            SaveChanges()
        Else
            Throw New ModelValidation.ModelValidationException(ContactInfoSecurityValidations.ErrorSummary)
        End If
    End Sub

#End Region

#Region " FamilyDocument Methods "

    Public Function FamilyDocument(ByVal FamilyDocumentID As Integer) As FamilyDocument
        Dim fc As FamilyDocument
        ' Same pattern as FamilyContact: rights check first, then FirstOrDefault returns Nothing
        ' for an unknown ID.
        If DocumentsSecurityValidations.HasViewRights("You do not have permission to view family documents.", 0) Then
            fc = _
                (From c In Entities.FamilyDocuments.Include("Family").Include("DocumentCategory")
                 Where c.ID = FamilyDocumentID
                 Select c).FirstOrDefault()
        Else
            Throw New ModelValidation.ModelValidationException(DocumentsSecurityValidations.ErrorSummary)
        End If

        Return fc
    End Function

    Public Function FamilyDocuments(ByVal FamilyID As Integer) As List(Of FamilyDocument)
        Dim records As List(Of FamilyDocument)
        ' The sort setting is read before the rights check. A value above 0 groups documents by
        ' category name with the newest first inside each category; otherwise all documents are
        ' ordered newest first.
        Dim CategorySortOrder = GetCategorySortOrder()

        If DocumentsSecurityValidations.HasViewRights("You do not have permission to view family documents.", 0) Then
            If CategorySortOrder > 0 Then
                records = (From e In Entities.FamilyDocuments.Include("DocumentCategory") Where e.Family.ID = FamilyID Order By e.DocumentCategory.Name, e.Date Descending).ToList()
            Else
                records = (From e In Entities.FamilyDocuments.Include("DocumentCategory") Where e.Family.ID = FamilyID Order By e.Date Descending).ToList()
            End If

        Else
            Throw New ModelValidation.ModelValidationException(DocumentsSecurityValidations.ErrorSummary)
        End If

        Return records
    End Function

    Public Function AddFamilyDocument(ByVal family As Family, ByVal familyDocument As FamilyDocument) As FamilyDocument
        ' A new validator is built and appended to Me.Validators on each call, ahead of the rights
        ' checks.
        Dim familyDocumentValidator As New FamilyDocumentValidator(CAREDataRepository.FamilyDocumentRepository(0))
        Me.Validators.Add(familyDocumentValidator)

        If DocumentsSecurityValidations.HasAddRights("You do not have permission to add new family documents.", 0) Then
            ' Checks run in a fixed order: document add rights, then division rights for the
            ' family's division, then user data restriction rights, then validation. The first
            ' failure throws its own message and nothing is saved.
            If SecurityValidations.CheckDivisionRights(UserID, GetFamilyDivisionID(family.ID), "Add") Then
                If SecurityValidations.CheckUserDataRestrictionRights(UserID, "Add", 0, family.ID) Then
                    ' When Validate returns False, the message reports that no file was selected.
                    If familyDocumentValidator.Validate(familyDocument) Then
                        family.FamilyDocuments.Add(familyDocument)
                        ' Entry stamps are set through reflection only when the entity type has
                        ' those properties.
                        If familyDocument.GetType().GetProperty("EntryUserID") IsNot Nothing Then
                            familyDocument.GetType().GetProperty("EntryUserID").SetValue(familyDocument, UserID, Nothing)
                        End If

                        If familyDocument.GetType().GetProperty("EntryDate") IsNot Nothing Then
                            familyDocument.GetType().GetProperty("EntryDate").SetValue(familyDocument, DateTime.Now, Nothing)
                        End If
                        ' The first save stores the document and assigns its FamilyID, Date and ID
                        ' before the case note is built from them. If the second save fails, the
                        ' document is already stored without its note.
                        Me.SaveChanges()
                        ' NotesDate copies the document's Date, while EntryDate uses Today(), so
                        ' it has no time part, unlike the document's DateTime.Now stamp.
                        Dim Note As New FamilyCaseNote With {.FamilyID = familyDocument.FamilyID, .NotesDate = familyDocument.Date, .Notes = "Uploaded Document: " & familyDocument.Description, .EntryDate = Today(), .EntryUserID = UserID}
                        Entities.AddToFamilyCaseNotes(Note)
                        Me.SaveChanges()
                        Return Me.FamilyDocument(familyDocument.ID)
                    Else
                        Throw New ModelValidation.ModelValidationException("You did not select a file to upload, so the record was not saved.")
                    End If
                Else
                    Throw New ModelValidation.ModelValidationException("You do not have permission to add data for this family.")
                End If
            Else
                Throw New ModelValidation.ModelValidationException("You do not have permission to add data for families outside of your division.")
            End If
        Else
            Throw New ModelValidation.ModelValidationException(DocumentsSecurityValidations.ErrorSummary)
        End If


    End Function

    Public Function UpdateFamilyDocument(ByVal familyDocument As FamilyDocument) As FamilyDocument
        If DocumentsSecurityValidations.HasEditRights("You do not have permission to edit family documents.", 0) Then
            ' The division and restriction checks use the document's own FamilyID, since no Family
            ' object is passed in.
            If SecurityValidations.CheckDivisionRights(UserID, GetFamilyDivisionID(familyDocument.FamilyID), "Edit") Then
                If SecurityValidations.CheckUserDataRestrictionRights(UserID, "Edit", 0, familyDocument.FamilyID) Then
                    ' The property lookup guards the stamp, but the assignment itself goes through
                    ' the typed properties.
                    If familyDocument.GetType().GetProperty("UpdateUserID") IsNot Nothing Then
                        familyDocument.UpdateUserID = UserID
                    End If

                    If familyDocument.GetType().GetProperty("UpdateDate") IsNot Nothing Then
                        familyDocument.UpdateDate = DateTime.Now
                    End If
                    Me.SaveChanges()
                    Return Me.FamilyDocument(familyDocument.ID)
                Else
                    Throw New ModelValidation.ModelValidationException("You do not have permission to edit data for this family.")
                End If
            Else
                    Throw New ModelValidation.ModelValidationException("You do not have permission to edit data for families outside of your division.")

            End If
        Else
            Throw New ModelValidation.ModelValidationException(DocumentsSecurityValidations.ErrorSummary)
        End If
    End Function

    Public Sub RemoveFamilyDocument(ByVal family As Family, ByVal familyDocument As FamilyDocument)
        If DocumentsSecurityValidations.HasDeleteRights("You do not have permission to delete family documents.", 0) Then
            ' The checks follow the same order as AddFamilyDocument, keyed by the document's
            ' FamilyID; the document is deleted only if all three pass.
            If SecurityValidations.CheckDivisionRights(UserID, GetFamilyDivisionID(familyDocument.FamilyID), "Delete") Then
                If SecurityValidations.CheckUserDataRestrictionRights(UserID, "Delete", 0, familyDocument.FamilyID) Then
                    Entities.DeleteObject(familyDocument)
                    Me.SaveChanges()
                Else
                    Throw New ModelValidation.ModelValidationException("You do not have permission to delete data for this family.")
                End If
            Else
                Throw New ModelValidation.ModelValidationException("You do not have permission to delete data for families outside of your division.")

            End If

        Else
            Throw New ModelValidation.ModelValidationException(DocumentsSecurityValidations.ErrorSummary)
        End If
    End Sub

#End Region

#Region " FamilyEmployment Methods "

    Public Function FamilyEmployment(ByVal ID As Integer) As FamilyEmployment
        ' Runs no rights check; returns Nothing when no employment has the ID.
        Return (From fe In Entities.FamilyEmployments.Include("Family") Where fe.ID = ID Select fe).FirstOrDefault
    End Function

    Public Function FamilyEmployments(ByVal FamilyID As Integer) As List(Of FamilyEmployment)
        ' Latest start dates come first; records sharing a StartDate are ordered by StopDate
        ' ascending.
        Return (From fe In Entities.FamilyEmployments.Include("Family") Where fe.Family.ID = FamilyID Order By fe.StartDate Descending, fe.StopDate Select fe).ToList()
    End Function

#End Region

End Class
