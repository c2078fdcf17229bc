' Stores and reads family contact records through the entity context. Find and List return
' contacts with their contact type and family loaded, or throw when the user lacks view rights.
' Create, Update and Delete first set the division of the record's family, then pass the record to
' the base repository. Create and Update also reduce Detail to its digits.
Imports System.Text.RegularExpressions
Imports CAREData.ModelValidation

Public Class FamilyContactRepository
    Inherits EntityListRepository(Of FamilyContact)
    Public ContactValidators As ContactValidator

    Public Sub New(ByRef EntityData As CAREEntities, Username As String, Optional familyID As Integer = 0)
        MyBase.New(EntityData, Username)
        ObjectName = "FamilyCommunicationForm"
        CannotAddMessage = "You do not have permission to add a new family eligibility record."
        CannotDeleteMessage = "You do not have permission to delete family eligibility records."
        CannotEditMessage = "You do not have permission to edit family eligibility records."
        CannotViewMessage = "You do not have permission to view family eligibility records."
        ' The validator is built with this repository and becomes the primary validator before
        ' Initialize runs, as do the other settings.
        ContactValidators = New ContactValidator(Me)
        PrimaryValidator = ContactValidators
        EntityGroup = "FamilyContacts"
        UserFamilyID = familyID
        ' When familyID is left at 0, the division is only set if a family with ID 0 exists.
        SetFamilyDivisionID(familyID)
        Initialize()
    End Sub

    Public Overrides Function Find(id As Integer) As FamilyContact
        If SecurityValidations.HasViewRights(Me.CannotViewMessage, 0) Then
            Return Entities.FamilyContacts.Include("ContactType").Include("Family").Where(Function(e) e.ID = id).Select(Function(e) e).FirstOrDefault
        Else
            ' The security summary is raised as a validation exception instead of returning
            ' Nothing, so callers can tell "no rights" apart from "not found".
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    Public Overrides Function List(Optional familyID As Integer = 0) As List(Of FamilyContact)
        If SecurityValidations.HasViewRights(Me.CannotViewMessage, 0) Then
            ' The default of 0 filters on Family.ID = 0, so a caller must pass a real family ID to
            ' get its contacts.
            Return Entities.FamilyContacts.Include("ContactType").Include("Family").Where(Function(e) e.Family.ID = familyID).Select(Function(e) e).ToList
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    Public Overrides Function Create(record As FamilyContact) As FamilyContact
        SetFamilyDivisionID(record.FamilyID)
        ' Every non-digit character is stripped before saving, so "(555) 123-4567" is stored as
        ' "5551234567".
        record.Detail = Regex.Replace(record.Detail, "[^0-9]", "")
        Return MyBase.Create(record)
    End Function

    Public Overrides Function Delete(record As FamilyContact) As Boolean
        ' The division is looked up from the record's own family before the base call, so that
        ' call sees that family's division rather than one left over from an earlier record.
        SetFamilyDivisionID(record.FamilyID)
        Return MyBase.Delete(record)
    End Function

    Public Overrides Function Update(record As FamilyContact) As FamilyContact
        SetFamilyDivisionID(record.FamilyID)
        record.Detail = Regex.Replace(record.Detail, "[^0-9]", "")
        Return MyBase.Update(record)
    End Function


    ''' <summary>
    ''' This expects the family to exist. It returns two entries with IDs 1 and 2. A name that is a
    ''' single space is shown as a bracketed placeholder instead.
    ''' </summary>
    Public Function ParentsList(FamilyID As Integer) As List(Of Object)
        Dim parentFamily As Family = Entities.Families.FirstOrDefault(Function(e) e.ID = FamilyID)
        Return New List(Of Object) From {
            New With {.ID = 1, .Name = If(parentFamily.PrimaryName = " ", "[Primary Parent]", parentFamily.PrimaryName)},
            New With {.ID = 2, .Name = If(parentFamily.SecondaryName = " ", "[Secondary Parent]", parentFamily.SecondaryName)}}
    End Function

    Public Function ExistingCellPhoneContact(FamilyID As Integer) As FamilyContact
        ' This returns the first contact for the family whose contact type code is "06", or
        ' Nothing if there is none.
        Return Entities.FamilyContacts.Include("ContactType").Where(Function(e) e.FamilyID = FamilyID And e.ContactType.Code = "06").FirstOrDefault
    End Function

    Public Function GetMessageContacts(FamilyID As Integer) As List(Of FamilyContact)
        ' Only contacts flagged AddSMS are returned, with their carrier loaded as well.
        Return Entities.FamilyContacts.Include("Family").Include("ContactType").Include("PhoneCarrier").Where(Function(c) c.FamilyID = FamilyID And c.AddSMS = True).ToList
    End Function

    Private Sub SetFamilyDivisionID(familyID As Integer)
        Dim divisionFamily = Entities.Families.FirstOrDefault(Function(f) f.ID = familyID)
        ' If no family matches, familyDivisionID keeps whatever value it had before.
        If divisionFamily IsNot Nothing Then
            familyDivisionID = divisionFamily.DivisionID
        End If
    End Sub

End Class
