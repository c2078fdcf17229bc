' Manages a child's emergency contacts by combining contacts stored in ChildEmergencyContacts with
' family contacts that the ChildEmergencyContact_lstContact procedure returns for the child. Those
' family rows are turned into unsaved ChildEmergencyContact objects, and their relationship is
' taken from the child's Family record. Find, FindFamilyContact and List check view rights first
' and throw ModelValidationException with the error summary when the check fails. Create and
' Update strip every non-digit from phone numbers and force CommTypeID to 1 before passing the
' record to the base repository.
Imports System.Data.Entity

Public Class ChildEmergencyContactRepository
    Inherits EntityListRepository(Of ChildEmergencyContact)

    ''' <summary>
    ''' The same instance is also assigned to PrimaryValidator, and it is built with a reference
    ''' back to this repository.
    ''' </summary>
    Public ContactValidators As ChildEmergencyContactValidator

#Region "Constructor - passes base class the logged in user"
    ''' <summary>
    ''' Initialize is called last, so the object name, the permission messages, the validator and
    ''' EntityGroup are all set before it runs.
    ''' </summary>
    Sub New(ByRef EntityData As CAREEntities, Username As String, Optional ChildID As Integer = 0)
        MyBase.New(EntityData, Username)
        ObjectName = "ChildEmergencyContactInfoForm"
        CannotAddMessage = "You do not have permission to add a new family eligibility record."
        CannotDeleteMessage = "You do not have permission to delete family eligibility records."
        CannotEditMessage = "You do not have permission to edit family eligibility records."
        CannotViewMessage = "You do not have permission to view family eligibility records."

        ContactValidators = New ChildEmergencyContactValidator(Me)
        PrimaryValidator = ContactValidators
        EntityGroup = "ChildEmergencyContacts"
        Initialize()
    End Sub
#End Region

#Region "Base Methods to Override"
    ''' <summary>
    ''' Eager-loads CommunicationType and Child so callers can read them without further queries,
    ''' and returns Nothing when no row has the ID.
    ''' </summary>
    Public Overrides Function Find(id As Integer) As ChildEmergencyContact
        If SecurityValidations.HasViewRights(CannotViewMessage) Then
            Return Entities.ChildEmergencyContacts.Include("CommunicationType").Include("Child").Where(Function(e) e.ID = id).Select(Function(e) e).FirstOrDefault
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    ''' <summary>
    ''' Builds an unsaved contact from the procedure row whose ID matches. Relationship starts at
    ''' 16. ID -1 takes the family's SecondaryRelationshipID and ID -2 takes PrimaryRelationshipID,
    ''' each falling back to 16 through DefaultIfEmpty. For example, ID -2 with an empty
    ''' PrimaryRelationshipID ends with RelationshipID 16, and its name is then looked up in
    ''' Relationships.
    ''' </summary>
    Public Function FindFamilyContact(id As Integer, childID As Integer) As ChildEmergencyContact
        If Not SecurityValidations.HasViewRights(CannotViewMessage) Then Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        Dim FamContact = Entities.ChildEmergencyContact_lstContact(childID).Where(Function(e) e.ID = id).FirstOrDefault
        Dim Relationship As Integer = 16
        ' PrimaryParent holds the child's FamilyID rather than a person, and it is used to load
        ' the Family whose relationship IDs apply.
        Dim PrimaryParent As Integer = Entities.Children.Where(Function(e) e.ID = childID).Select(Function(c) c.FamilyID).FirstOrDefault
        Dim Fam As Family = Entities.Families.Where(Function(e) e.ID = PrimaryParent).FirstOrDefault
        If FamContact.ID = -1 Then Relationship = Utilities.DefaultIfEmpty(Fam.SecondaryRelationshipID, 16)
        If FamContact.ID = -2 Then Relationship = Utilities.DefaultIfEmpty(Fam.PrimaryRelationshipID, 16)

        Dim rel As Relationship = Entities.Relationships.Where(Function(e) e.ID = Relationship).FirstOrDefault
        ' The procedure's work phone maps to PhoneNumber and its WorkPhoneAddSMS maps to AddSMS,
        ' while ContactInfoTypeID is fixed at 1.
        Dim Contact As New ChildEmergencyContact With {.ID = id,
                                                       .Name = FamContact.Name,
                                                       .CommTypeID = FamContact.ContactTypeID,
                                                       .ContactInfoTypeID = 1,
                                                       .RelationshipID = Relationship,
                                                       .Relationship = rel.Name,
                                                       .HomePhoneNumber = FamContact.HomePhoneNumber,
                                                       .PhoneNumber = FamContact.WorkPhoneNumber,
                                                       .Extension = FamContact.Extension,
                                                       .AddSMS = FamContact.WorkPhoneAddSMS,
                                                       .CellPhoneNumber = FamContact.CellPHoneNumber,
                                                       .CellPhoneAddSMS = FamContact.CellPhoneAddSMS
                                                        }
        Return Contact
    End Function

    ''' <summary>
    ''' Returns the child's stored contacts plus one built contact per procedure row, all sorted by
    ''' ID ascending. Procedure rows with IDs -2 and -1 therefore come before stored rows, so IDs
    ''' -1, 7, -2 and 3 come out as -2, -1, 3, 7. Here the fallback relationship is the ID of the
    ''' relationship with Code "01", not 16 as in FindFamilyContact.
    ''' </summary>
    Public Overrides Function List(Optional childID As Integer = 0) As System.Collections.Generic.List(Of ChildEmergencyContact)
        If SecurityValidations.HasViewRights(CannotViewMessage) Then
            Dim FamilyContacts As List(Of ChildEmergencyContact_lstContact_Result) = Entities.ChildEmergencyContact_lstContact(childID).ToList
            Dim OtherContacts As List(Of ChildEmergencyContact) = Entities.ChildEmergencyContacts.Include("CommunicationType").Include("Child").Where(Function(e) e.Child.ID = childID).Select(Function(e) e).ToList
            For Each FamContact In FamilyContacts
                ' This lookup and the family lookups below run again on every loop pass, and each
                ' pass gives the same result because childID does not change.
                Dim relCode As Byte = Entities.Relationships.Where(Function(e) e.Code = "01").FirstOrDefault.ID
                Dim Relationship As Byte = relCode
                Dim PrimaryParent As Integer = Entities.Children.Where(Function(e) e.ID = childID).Select(Function(c) c.FamilyID).FirstOrDefault

                Dim Fam As Family = Entities.Families.Where(Function(e) e.ID = PrimaryParent).FirstOrDefault
                ' The two checks test exclusive IDs, so their order does not affect the result.
                If FamContact.ID = -2 Then Relationship = Utilities.DefaultIfEmpty(Fam.PrimaryRelationshipID, relCode)
                If FamContact.ID = -1 Then Relationship = Utilities.DefaultIfEmpty(Fam.SecondaryRelationshipID, relCode)
                Dim rel As Relationship = Entities.Relationships.Where(Function(e) e.ID = Relationship).FirstOrDefault
                OtherContacts.Add(New ChildEmergencyContact With {.ID = FamContact.ID,
                                                             .Name = FamContact.Name,
                                                             .CommTypeID = FamContact.ContactTypeID,
                                                             .ContactInfoTypeID = 1,
                                                             .RelationshipID = Relationship,
                                                             .Relationship = rel.Name,
                                                             .HomePhoneNumber = FamContact.HomePhoneNumber,
                                                             .PhoneNumber = FamContact.WorkPhoneNumber,
                                                             .Extension = FamContact.Extension,
                                                             .AddSMS = FamContact.WorkPhoneAddSMS,
                                                             .CellPhoneNumber = FamContact.CellPHoneNumber,
                                                             .CellPhoneAddSMS = FamContact.CellPhoneAddSMS
                                                        })
            Next
            Return OtherContacts.OrderBy(Function(e) e.ID).ToList
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    ''' <summary>
    ''' A regex removes every non-digit, so "(555) 123-4567" is stored as "5551234567". Fields that
    ''' are Nothing stay Nothing. Any CommTypeID the caller supplies is overwritten with 1.
    ''' </summary>
    Public Overrides Function Create(record As ChildEmergencyContact) As ChildEmergencyContact
        If record.PhoneNumber IsNot Nothing Then record.PhoneNumber = System.Text.RegularExpressions.Regex.Replace(record.PhoneNumber, "[^0-9]", "")
        If record.HomePhoneNumber IsNot Nothing Then record.HomePhoneNumber = System.Text.RegularExpressions.Regex.Replace(record.HomePhoneNumber, "[^0-9]", "")
        If record.CellPhoneNumber IsNot Nothing Then record.CellPhoneNumber = System.Text.RegularExpressions.Regex.Replace(record.CellPhoneNumber, "[^0-9]", "")
        record.CommTypeID = 1
        Return MyBase.Create(record)
    End Function

    ''' <summary>
    ''' Adds nothing to the base delete.
    ''' </summary>
    Public Overrides Function Delete(record As ChildEmergencyContact) As Boolean
        Return MyBase.Delete(record)
    End Function

    ''' <summary>
    ''' Uses the same normalization as Create, so updated numbers are stored in the same digits-only
    ''' form.
    ''' </summary>
    Public Overrides Function Update(record As ChildEmergencyContact) As ChildEmergencyContact
        If record.PhoneNumber IsNot Nothing Then record.PhoneNumber = System.Text.RegularExpressions.Regex.Replace(record.PhoneNumber, "[^0-9]", "")
        If record.HomePhoneNumber IsNot Nothing Then record.HomePhoneNumber = System.Text.RegularExpressions.Regex.Replace(record.HomePhoneNumber, "[^0-9]", "")
        If record.CellPhoneNumber IsNot Nothing Then record.CellPhoneNumber = System.Text.RegularExpressions.Regex.Replace(record.CellPhoneNumber, "[^0-9]", "")
        record.CommTypeID = 1
        Return MyBase.Update(record)
    End Function

#End Region

    ''' <summary>
    ''' Returns exactly two anonymous items, with ID 1 for the primary name and ID 2 for the
    ''' secondary name. A name equal to a single space is shown as a bracketed placeholder instead.
    ''' </summary>
    Function ParentsList(ChildID As Integer) As List(Of Object)
        'Ticket #1710
        'only show primary and secondary parent
        Dim FamilyID As Integer = Entities.Children.Where(Function(e) e.ID = ChildID).Select(Function(c) c.FamilyID).FirstOrDefault
        ' Despite its name, this variable holds the child's Family record, and both names come
        ' from it.
        Dim PrimaryParent As Family = Entities.Families.Where(Function(e) e.ID = FamilyID).FirstOrDefault
        Return New List(Of Object) From {
            New With {.ID = 1, .Name = If(PrimaryParent.PrimaryName = " ", "[Primary Parent]", PrimaryParent.PrimaryName)},
            New With {.ID = 2, .Name = If(PrimaryParent.SecondaryName = " ", "[Secondary Parent]", PrimaryParent.SecondaryName)}
        }
    End Function

    'Task #5015
    Function ExistingCellPhoneContact(ChildID As Integer) As ChildEmergencyContact
        ' Returns the first stored contact for the child whose communication type has Code "06",
        ' or Nothing if there is none. Procedure-derived family rows are not searched.
        Return Entities.ChildEmergencyContacts _
            .Include("CommunicationType") _
            .Where(Function(e) e.ChildID = ChildID And e.CommunicationType.Code = "06").FirstOrDefault
    End Function

    'Task #5015
    Function GetMessageContacts(ChildID As Integer) As List(Of ChildEmergencyContact)
        ' Only stored rows with AddSMS set to True are returned, with Child, CommunicationType and
        ' PhoneCarrier eager-loaded.
        Return Entities.ChildEmergencyContacts _
            .Include("Child").Include("CommunicationType").Include("PhoneCarrier") _
            .Where(Function(c) c.ChildID = ChildID And c.AddSMS = True).ToList
    End Function

    ''' <summary>
    ''' Sets familyDivisionID from the child's family, and leaves it unchanged when no child has the
    ''' ID.
    ''' </summary>
    Private Sub SetFamilyDivisionID(ChildID As Integer)
        Dim ChildRecord As Child = Entities.Children.Include("Family").Where(Function(c) c.ID = ChildID).FirstOrDefault
        If ChildRecord IsNot Nothing Then familyDivisionID = ChildRecord.Family.DivisionID
    End Sub

    ''' <summary>
    ''' The procedure receives the source child and the ChildrenIDs string as given. Its Integer
    ''' result becomes a Boolean on return, so 0 gives False and any other value gives True.
    ''' </summary>
    Function CopyToAllChildren(ChildID As Integer, ChildrenIDs As String) As Boolean
        Dim res As Integer = Entities.ChildEmergencyContact_CopyContacts(ChildID, ChildrenIDs)
        Return res
    End Function

End Class
